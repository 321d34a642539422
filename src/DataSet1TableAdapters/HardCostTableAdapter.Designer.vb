Option Strict Off
Option Explicit On

Namespace DataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class HardCostTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "HardCost"
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("CustomerJob", "CustomerJob")
            tableMapping.ColumnMappings.Add("dElectrical", "dElectrical")
            tableMapping.ColumnMappings.Add("dRemoveEleService", "dRemoveEleService")
            tableMapping.ColumnMappings.Add("dRemoveGas", "dRemoveGas")
            tableMapping.ColumnMappings.Add("dPlumbing", "dPlumbing")
            tableMapping.ColumnMappings.Add("dCab", "dCab")
            tableMapping.ColumnMappings.Add("dFlooring", "dFlooring")
            tableMapping.ColumnMappings.Add("dMiscLabor", "dMiscLabor")
            tableMapping.ColumnMappings.Add("dCeramic", "dCeramic")
            tableMapping.ColumnMappings.Add("dSheetrock", "dSheetrock")
            tableMapping.ColumnMappings.Add("dFraming", "dFraming")
            tableMapping.ColumnMappings.Add("dFoundation", "dFoundation")
            tableMapping.ColumnMappings.Add("dLandscaping", "dLandscaping")
            tableMapping.ColumnMappings.Add("dAuxBuilding", "dAuxBuilding")
            tableMapping.ColumnMappings.Add("dDumpster", "dDumpster")
            tableMapping.ColumnMappings.Add("dTFCallFirst", "dTFCallFirst")
            tableMapping.ColumnMappings.Add("dTFRoadOpen", "dTFRoadOpen")
            tableMapping.ColumnMappings.Add("dTFPhoneDisconnect", "dTFPhoneDisconnect")
            tableMapping.ColumnMappings.Add("dTFEleDisconnect", "dTFEleDisconnect")
            tableMapping.ColumnMappings.Add("dTFWaterTurnOff", "dTFWaterTurnOff")
            tableMapping.ColumnMappings.Add("dTFLocateSeptic", "dTFLocateSeptic")
            tableMapping.ColumnMappings.Add("dTFBuildingPermit", "dTFBuildingPermit")
            tableMapping.ColumnMappings.Add("dTFLocatePropLine", "dTFLocatePropLine")
            tableMapping.ColumnMappings.Add("dTFLocateWetLands", "dTFLocateWetLands")
            tableMapping.ColumnMappings.Add("dTotalDemoCost", "dTotalDemoCost")
            tableMapping.ColumnMappings.Add("eTreeRemoval", "eTreeRemoval")
            tableMapping.ColumnMappings.Add("eExcavation", "eExcavation")
            tableMapping.ColumnMappings.Add("eSlabFill", "eSlabFill")
            tableMapping.ColumnMappings.Add("eBackFill", "eBackFill")
            tableMapping.ColumnMappings.Add("eFootingDrain", "eFootingDrain")
            tableMapping.ColumnMappings.Add("eWaterProof", "eWaterProof")
            tableMapping.ColumnMappings.Add("eSonoTubes", "eSonoTubes")
            tableMapping.ColumnMappings.Add("eRemoveOilTank", "eRemoveOilTank")
            tableMapping.ColumnMappings.Add("eEleServiceTrench", "eEleServiceTrench")
            tableMapping.ColumnMappings.Add("eWaterServiceTrench", "eWaterServiceTrench")
            tableMapping.ColumnMappings.Add("eGasServiceTrench", "eGasServiceTrench")
            tableMapping.ColumnMappings.Add("eExpandSeptic", "eExpandSeptic")
            tableMapping.ColumnMappings.Add("eDriveReplace", "eDriveReplace")
            tableMapping.ColumnMappings.Add("eWaterMainReplace", "eWaterMainReplace")
            tableMapping.ColumnMappings.Add("eSepticReplace", "eSepticReplace")
            tableMapping.ColumnMappings.Add("lRepairs", "lRepairs")
            tableMapping.ColumnMappings.Add("lPlantings", "lPlantings")
            tableMapping.ColumnMappings.Add("lPavers", "lPavers")
            tableMapping.ColumnMappings.Add("lRetWalls", "lRetWalls")
            tableMapping.ColumnMappings.Add("lFeatures", "lFeatures")
            tableMapping.ColumnMappings.Add("lTotalExcLandCost", "lTotalExcLandCost")
            tableMapping.ColumnMappings.Add("frExistFooting", "frExistFooting")
            tableMapping.ColumnMappings.Add("frExistingWalls", "frExistingWalls")
            tableMapping.ColumnMappings.Add("frExistingSlab", "frExistingSlab")
            tableMapping.ColumnMappings.Add("frCapExistSlab", "frCapExistSlab")
            tableMapping.ColumnMappings.Add("frWaterProofExisting", "frWaterProofExisting")
            tableMapping.ColumnMappings.Add("frSumpPump", "frSumpPump")
            tableMapping.ColumnMappings.Add("frCutNewOpenings", "frCutNewOpenings")
            tableMapping.ColumnMappings.Add("frExistStoop", "frExistStoop")
            tableMapping.ColumnMappings.Add("nfFootings", "nfFootings")
            tableMapping.ColumnMappings.Add("nfWalls", "nfWalls")
            tableMapping.ColumnMappings.Add("nfSlab", "nfSlab")
            tableMapping.ColumnMappings.Add("nfStoop", "nfStoop")
            tableMapping.ColumnMappings.Add("nfSonoTubes", "nfSonoTubes")
            tableMapping.ColumnMappings.Add("nfToothIn", "nfToothIn")
            tableMapping.ColumnMappings.Add("framFramingLabor", "framFramingLabor")
            tableMapping.ColumnMappings.Add("framLumber", "framLumber")
            tableMapping.ColumnMappings.Add("framTrusses", "framTrusses")
            tableMapping.ColumnMappings.Add("framSteelBeam", "framSteelBeam")
            tableMapping.ColumnMappings.Add("framMiscLumber", "framMiscLumber")
            tableMapping.ColumnMappings.Add("framDeckLabor", "framDeckLabor")
            tableMapping.ColumnMappings.Add("framDeckMaterial", "framDeckMaterial")
            tableMapping.ColumnMappings.Add("framInteriorStairs", "framInteriorStairs")
            tableMapping.ColumnMappings.Add("windReplaceWindows", "windReplaceWindows")
            tableMapping.ColumnMappings.Add("windNewWindows", "windNewWindows")
            tableMapping.ColumnMappings.Add("windExteriorDoors", "windExteriorDoors")
            tableMapping.ColumnMappings.Add("windGarageDoors", "windGarageDoors")
            tableMapping.ColumnMappings.Add("TotalFoundationFraming", "TotalFoundationFraming")
            tableMapping.ColumnMappings.Add("roofRoofMaterial", "roofRoofMaterial")
            tableMapping.ColumnMappings.Add("roofRoofLabor", "roofRoofLabor")
            tableMapping.ColumnMappings.Add("roofRemoveOldRoofing", "roofRemoveOldRoofing")
            tableMapping.ColumnMappings.Add("roofRoofDeckRepairs", "roofRoofDeckRepairs")
            tableMapping.ColumnMappings.Add("GutterRemove", "GutterRemove")
            tableMapping.ColumnMappings.Add("GutterNew", "GutterNew")
            tableMapping.ColumnMappings.Add("sideSidingMaterial", "sideSidingMaterial")
            tableMapping.ColumnMappings.Add("sideSidingLabor", "sideSidingLabor")
            tableMapping.ColumnMappings.Add("sideRemoveOld", "sideRemoveOld")
            tableMapping.ColumnMappings.Add("sideRepairsToWalls", "sideRepairsToWalls")
            tableMapping.ColumnMappings.Add("sideUnderInsulation", "sideUnderInsulation")
            tableMapping.ColumnMappings.Add("TotalRoofSiding", "TotalRoofSiding")
            tableMapping.ColumnMappings.Add("IdNumber", "IdNumber")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [HardCost] ([CustomerName], [CustomerJob], [dElectrical], [dRemoveEl"& _ 
                "eService], [dRemoveGas], [dPlumbing], [dCab], [dFlooring], [dMiscLabor], [dCeram"& _ 
                "ic], [dSheetrock], [dFraming], [dFoundation], [dLandscaping], [dAuxBuilding], [d"& _ 
                "Dumpster], [dTFCallFirst], [dTFRoadOpen], [dTFPhoneDisconnect], [dTFEleDisconnec"& _ 
                "t], [dTFWaterTurnOff], [dTFLocateSeptic], [dTFBuildingPermit], [dTFLocatePropLin"& _ 
                "e], [dTFLocateWetLands], [dTotalDemoCost], [eTreeRemoval], [eExcavation], [eSlab"& _ 
                "Fill], [eBackFill], [eFootingDrain], [eWaterProof], [eSonoTubes], [eRemoveOilTan"& _ 
                "k], [eEleServiceTrench], [eWaterServiceTrench], [eGasServiceTrench], [eExpandSep"& _ 
                "tic], [eDriveReplace], [eWaterMainReplace], [eSepticReplace], [lRepairs], [lPlan"& _ 
                "tings], [lPavers], [lRetWalls], [lFeatures], [lTotalExcLandCost], [frExistFootin"& _ 
                "g], [frExistingWalls], [frExistingSlab], [frCapExistSlab], [frWaterProofExisting"& _ 
                "], [frSumpPump], [frCutNewOpenings], [frExistStoop], [nfFootings], [nfWalls], [n"& _ 
                "fSlab], [nfStoop], [nfSonoTubes], [nfToothIn], [framFramingLabor], [framLumber],"& _ 
                " [framTrusses], [framSteelBeam], [framMiscLumber], [framDeckLabor], [framDeckMat"& _ 
                "erial], [framInteriorStairs], [windReplaceWindows], [windNewWindows], [windExter"& _ 
                "iorDoors], [windGarageDoors], [TotalFoundationFraming], [roofRoofMaterial], [roo"& _ 
                "fRoofLabor], [roofRemoveOldRoofing], [roofRoofDeckRepairs], [GutterRemove], [Gut"& _ 
                "terNew], [sideSidingMaterial], [sideSidingLabor], [sideRemoveOld], [sideRepairsT"& _ 
                "oWalls], [sideUnderInsulation], [TotalRoofSiding]) VALUES (@p1, @p2, @p3, @p4, @"& _ 
                "p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p"& _ 
                "19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32"& _ 
                ", @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p42, @p43, @p44, @p45, "& _ 
                "@p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @p"& _ 
                "59, @p60, @p61, @p62, @p63, @p64, @p65, @p66, @p67, @p68, @p69, @p70, @p71, @p72"& _ 
                ", @p73, @p74, @p75, @p76, @p77, @p78, @p79, @p80, @p81, @p82, @p83, @p84, @p85, "& _ 
                "@p86)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerJob", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dElectrical", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dRemoveEleService", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dRemoveGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dPlumbing", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dCab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dFlooring", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dMiscLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dCeramic", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dSheetrock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dFraming", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dFoundation", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dLandscaping", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dAuxBuilding", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dDumpster", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFCallFirst", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFRoadOpen", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFPhoneDisconnect", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFEleDisconnect", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFWaterTurnOff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFLocateSeptic", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFBuildingPermit", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFLocatePropLine", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFLocateWetLands", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTotalDemoCost", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eTreeRemoval", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eExcavation", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eSlabFill", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eBackFill", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p31", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eFootingDrain", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p32", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eWaterProof", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p33", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eSonoTubes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p34", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eRemoveOilTank", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p35", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eEleServiceTrench", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p36", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eWaterServiceTrench", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p37", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eGasServiceTrench", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p38", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eExpandSeptic", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p39", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eDriveReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p40", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eWaterMainReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p41", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eSepticReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p42", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "lRepairs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p43", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "lPlantings", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p44", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "lPavers", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p45", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "lRetWalls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p46", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "lFeatures", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p47", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "lTotalExcLandCost", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p48", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "frExistFooting", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p49", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "frExistingWalls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p50", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "frExistingSlab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p51", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "frCapExistSlab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p52", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "frWaterProofExisting", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p53", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "frSumpPump", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p54", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "frCutNewOpenings", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p55", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "frExistStoop", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p56", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "nfFootings", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p57", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "nfWalls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p58", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "nfSlab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p59", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "nfStoop", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p60", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "nfSonoTubes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p61", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "nfToothIn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p62", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "framFramingLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p63", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "framLumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p64", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "framTrusses", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p65", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "framSteelBeam", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p66", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "framMiscLumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p67", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "framDeckLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p68", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "framDeckMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p69", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "framInteriorStairs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p70", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "windReplaceWindows", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p71", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "windNewWindows", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p72", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "windExteriorDoors", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p73", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "windGarageDoors", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p74", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalFoundationFraming", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p75", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "roofRoofMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p76", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "roofRoofLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p77", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "roofRemoveOldRoofing", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p78", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "roofRoofDeckRepairs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p79", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GutterRemove", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p80", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GutterNew", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p81", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "sideSidingMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p82", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "sideSidingLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p83", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "sideRemoveOld", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p84", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "sideRepairsToWalls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p85", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "sideUnderInsulation", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p86", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalRoofSiding", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.Renovation12.My.MySettings.Default.Reno12DBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT CustomerName, CustomerJob, dElectrical, dRemoveEleService, dRemoveGas, dP"& _ 
                "lumbing, dCab, dFlooring, dMiscLabor, dCeramic, dSheetrock, dFraming, dFoundatio"& _ 
                "n, dLandscaping, dAuxBuilding, dDumpster, dTFCallFirst, dTFRoadOpen, dTFPhoneDis"& _ 
                "connect, dTFEleDisconnect, dTFWaterTurnOff, dTFLocateSeptic, dTFBuildingPermit, "& _ 
                "dTFLocatePropLine, dTFLocateWetLands, dTotalDemoCost, eTreeRemoval, eExcavation,"& _ 
                " eSlabFill, eBackFill, eFootingDrain, eWaterProof, eSonoTubes, eRemoveOilTank, e"& _ 
                "EleServiceTrench, eWaterServiceTrench, eGasServiceTrench, eExpandSeptic, eDriveR"& _ 
                "eplace, eWaterMainReplace, eSepticReplace, lRepairs, lPlantings, lPavers, lRetWa"& _ 
                "lls, lFeatures, lTotalExcLandCost, frExistFooting, frExistingWalls, frExistingSl"& _ 
                "ab, frCapExistSlab, frWaterProofExisting, frSumpPump, frCutNewOpenings, frExistS"& _ 
                "toop, nfFootings, nfWalls, nfSlab, nfStoop, nfSonoTubes, nfToothIn, framFramingL"& _ 
                "abor, framLumber, framTrusses, framSteelBeam, framMiscLumber, framDeckLabor, fra"& _ 
                "mDeckMaterial, framInteriorStairs, windReplaceWindows, windNewWindows, windExter"& _ 
                "iorDoors, windGarageDoors, TotalFoundationFraming, roofRoofMaterial, roofRoofLab"& _ 
                "or, roofRemoveOldRoofing, roofRoofDeckRepairs, GutterRemove, GutterNew, sideSidi"& _ 
                "ngMaterial, sideSidingLabor, sideRemoveOld, sideRepairsToWalls, sideUnderInsulat"& _ 
                "ion, TotalRoofSiding, IdNumber FROM HardCost WHERE (CustomerName = @CustomerName"& _ 
                ") AND (CustomerJob = @CustomerJob)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerJob", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerJob", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE HardCost SET dElectrical = @dElectrical, dRemoveEleService = @dRemoveEleS"& _ 
                "ervice, dRemoveGas = @dRemoveGas, dPlumbing = @dPlumbing, dCab = @dCab, dFloorin"& _ 
                "g = @dFlooring, dMiscLabor = @dMiscLabor, dCeramic = @dCeramic, dSheetrock = @dS"& _ 
                "heetrock, dFraming = @dFraming, dFoundation = @dFoundation, dLandscaping = @dLan"& _ 
                "dscaping, dAuxBuilding = @dAuxBuilding, dDumpster = @dDumpster, dTFCallFirst = @"& _ 
                "dTFCallFirst, dTFRoadOpen = @dTFRoadOpen, dTFPhoneDisconnect = @dTFPhoneDisconne"& _ 
                "ct, dTFEleDisconnect = @dTFEleDisconnect, dTFWaterTurnOff = @dTFWaterTurnOff, dT"& _ 
                "FLocateSeptic = @dTFLocateSeptic, dTFBuildingPermit = @dTFBuildingPermit, dTFLoc"& _ 
                "atePropLine = @dTFLocatePropLine, dTFLocateWetLands = @dTFLocateWetLands, dTotal"& _ 
                "DemoCost = @dTotalDemoCost, eTreeRemoval = @eTreeRemoval, eExcavation = @eExcava"& _ 
                "tion, eSlabFill = @eSlabFill, eBackFill = @eBackFill, eFootingDrain = @eFootingD"& _ 
                "rain, eWaterProof = @eWaterProof, eSonoTubes = @eSonoTubes, eRemoveOilTank = @eR"& _ 
                "emoveOilTank, eEleServiceTrench = @eEleServiceTrench, eWaterServiceTrench = @eWa"& _ 
                "terServiceTrench, eGasServiceTrench = @eGasServiceTrench, eExpandSeptic = @eExpa"& _ 
                "ndSeptic, eDriveReplace = @eDriveReplace, eWaterMainReplace = @eWaterMainReplace"& _ 
                ", eSepticReplace = @eSepticReplace, lRepairs = @lRepairs, lPlantings = @lPlantin"& _ 
                "gs, lPavers = @lPavers, lRetWalls = @lRetWalls, lFeatures = @lFeatures, lTotalEx"& _ 
                "cLandCost = @lTotalExcLandCost, frExistFooting = @frExistFooting, frExistingWall"& _ 
                "s = @frExistingWalls, frExistingSlab = @frExistingSlab, frCapExistSlab = @frCapE"& _ 
                "xistSlab, frWaterProofExisting = @frWaterProofExisting, frSumpPump = @frSumpPump"& _ 
                ", frCutNewOpenings = @frCutNewOpenings, frExistStoop = @frExistStoop, nfFootings"& _ 
                " = @nfFootings, nfWalls = @nfWalls, nfSlab = @nfSlab, nfStoop = @nfStoop, nfSono"& _ 
                "Tubes = @nfSonoTubes, nfToothIn = @nfToothIn, framFramingLabor = @framFramingLab"& _ 
                "or, framLumber = @framLumber, framTrusses = @framTrusses, framSteelBeam = @framS"& _ 
                "teelBeam, framMiscLumber = @framMiscLumber, framDeckLabor = @framDeckLabor, fram"& _ 
                "DeckMaterial = @framDeckMaterial, framInteriorStairs = @framInteriorStairs, wind"& _ 
                "ReplaceWindows = @windReplaceWindows, windNewWindows = @windNewWindows, windExte"& _ 
                "riorDoors = @windExteriorDoors, windGarageDoors = @windGarageDoors, TotalFoundat"& _ 
                "ionFraming = @TotalFoundationFraming, roofRoofMaterial = @roofRoofMaterial, roof"& _ 
                "RoofLabor = @roofRoofLabor, roofRemoveOldRoofing = @roofRemoveOldRoofing, roofRo"& _ 
                "ofDeckRepairs = @roofRoofDeckRepairs, GutterRemove = @GutterRemove, GutterNew = "& _ 
                "@GutterNew, sideSidingMaterial = @sideSidingMaterial, sideSidingLabor = @sideSid"& _ 
                "ingLabor, sideRemoveOld = @sideRemoveOld, sideRepairsToWalls = @sideRepairsToWal"& _ 
                "ls, sideUnderInsulation = @sideUnderInsulation, TotalRoofSiding = @TotalRoofSidi"& _ 
                "ng WHERE (CustomerName = @CN) AND (CustomerJob = @CJ)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CN", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CJ", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerJob", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dElectrical", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dElectrical", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dRemoveEleService", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dRemoveEleService", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dRemoveGas", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dRemoveGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dPlumbing", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dPlumbing", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dCab", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dCab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dFlooring", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dFlooring", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dMiscLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dMiscLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dCeramic", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dCeramic", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dSheetrock", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dSheetrock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dFraming", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dFraming", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dFoundation", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dFoundation", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dLandscaping", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dLandscaping", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dAuxBuilding", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dAuxBuilding", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dDumpster", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dDumpster", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFCallFirst", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFCallFirst", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFRoadOpen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFRoadOpen", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFPhoneDisconnect", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFPhoneDisconnect", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFEleDisconnect", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFEleDisconnect", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFWaterTurnOff", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFWaterTurnOff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFLocateSeptic", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFLocateSeptic", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFBuildingPermit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFBuildingPermit", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFLocatePropLine", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFLocatePropLine", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTFLocateWetLands", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "dTFLocateWetLands", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dTotalDemoCost", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "dTotalDemoCost", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eTreeRemoval", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eTreeRemoval", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eExcavation", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eExcavation", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eSlabFill", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eSlabFill", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eBackFill", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eBackFill", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eFootingDrain", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eFootingDrain", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eWaterProof", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eWaterProof", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eSonoTubes", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eSonoTubes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eRemoveOilTank", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eRemoveOilTank", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eEleServiceTrench", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eEleServiceTrench", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eWaterServiceTrench", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eWaterServiceTrench", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eGasServiceTrench", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eGasServiceTrench", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eExpandSeptic", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eExpandSeptic", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eDriveReplace", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eDriveReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eWaterMainReplace", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eWaterMainReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eSepticReplace", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eSepticReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@lRepairs", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "lRepairs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@lPlantings", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "lPlantings", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@lPavers", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "lPavers", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@lRetWalls", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "lRetWalls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@lFeatures", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "lFeatures", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@lTotalExcLandCost", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "lTotalExcLandCost", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@frExistFooting", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "frExistFooting", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@frExistingWalls", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "frExistingWalls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@frExistingSlab", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "frExistingSlab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@frCapExistSlab", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "frCapExistSlab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@frWaterProofExisting", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "frWaterProofExisting", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@frSumpPump", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "frSumpPump", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@frCutNewOpenings", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "frCutNewOpenings", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@frExistStoop", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "frExistStoop", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@nfFootings", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "nfFootings", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@nfWalls", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "nfWalls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@nfSlab", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "nfSlab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@nfStoop", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "nfStoop", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@nfSonoTubes", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "nfSonoTubes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@nfToothIn", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "nfToothIn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@framFramingLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "framFramingLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@framLumber", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "framLumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@framTrusses", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "framTrusses", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@framSteelBeam", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "framSteelBeam", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@framMiscLumber", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "framMiscLumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@framDeckLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "framDeckLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@framDeckMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "framDeckMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@framInteriorStairs", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "framInteriorStairs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@windReplaceWindows", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "windReplaceWindows", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@windNewWindows", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "windNewWindows", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@windExteriorDoors", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "windExteriorDoors", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@windGarageDoors", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "windGarageDoors", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalFoundationFraming", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "TotalFoundationFraming", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@roofRoofMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "roofRoofMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@roofRoofLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "roofRoofLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@roofRemoveOldRoofing", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "roofRemoveOldRoofing", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@roofRoofDeckRepairs", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "roofRoofDeckRepairs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GutterRemove", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "GutterRemove", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GutterNew", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "GutterNew", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@sideSidingMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "sideSidingMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@sideSidingLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "sideSidingLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@sideRemoveOld", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "sideRemoveOld", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@sideRepairsToWalls", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "sideRepairsToWalls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@sideUnderInsulation", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "sideUnderInsulation", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalRoofSiding", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "TotalRoofSiding", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM HardCost WHERE (CustomerName = @CustomerName) AND (CustomerJob = @Cu"& _ 
                "stomerJob)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerJob", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerJob", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM HardCost WHERE (CustomerName = @CustomerName)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNameJob(ByVal dataTable As DataSet1.HardCostDataTable, ByVal CustomerName As String, ByVal CustomerJob As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (CustomerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerName")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerName,String)
            End If
            If (CustomerJob Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerJob")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerJob,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.HardCostDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateHardCost(ByVal CN As String, ByVal CJ As String, ByVal dElectrical As Decimal, ByVal dRemoveEleService As Decimal, ByVal dRemoveGas As Decimal, ByVal dPlumbing As Decimal, ByVal dCab As Decimal, ByVal dFlooring As Decimal, ByVal dMiscLabor As Decimal, ByVal dCeramic As Decimal, ByVal dSheetrock As Decimal, ByVal dFraming As Decimal, ByVal dFoundation As Decimal, ByVal dLandscaping As Decimal, ByVal dAuxBuilding As Decimal, ByVal dDumpster As Decimal, ByVal dTFCallFirst As Boolean, ByVal dTFRoadOpen As Boolean, ByVal dTFPhoneDisconnect As Boolean, ByVal dTFEleDisconnect As Boolean, ByVal dTFWaterTurnOff As Boolean, ByVal dTFLocateSeptic As Boolean, ByVal dTFBuildingPermit As Boolean, ByVal dTFLocatePropLine As Boolean, ByVal dTFLocateWetLands As Boolean, ByVal dTotalDemoCost As Decimal, ByVal eTreeRemoval As Decimal, ByVal eExcavation As Decimal, ByVal eSlabFill As Decimal, ByVal eBackFill As Decimal, ByVal eFootingDrain As Decimal, ByVal eWaterProof As Decimal, ByVal eSonoTubes As Decimal, ByVal eRemoveOilTank As Decimal, ByVal eEleServiceTrench As Decimal, ByVal eWaterServiceTrench As Decimal, ByVal eGasServiceTrench As Decimal, ByVal eExpandSeptic As Decimal, ByVal eDriveReplace As Decimal, ByVal eWaterMainReplace As Decimal, ByVal eSepticReplace As Decimal, ByVal lRepairs As Decimal, ByVal lPlantings As Decimal, ByVal lPavers As Decimal, ByVal lRetWalls As Decimal, ByVal lFeatures As Decimal, ByVal lTotalExcLandCost As Decimal, ByVal frExistFooting As Decimal, ByVal frExistingWalls As Decimal, ByVal frExistingSlab As Decimal, ByVal frCapExistSlab As Decimal, ByVal frWaterProofExisting As Decimal, ByVal frSumpPump As Decimal, ByVal frCutNewOpenings As Decimal, ByVal frExistStoop As Decimal, ByVal nfFootings As Decimal, ByVal nfWalls As Decimal, ByVal nfSlab As Decimal, ByVal nfStoop As Decimal, ByVal nfSonoTubes As Decimal, ByVal nfToothIn As Decimal, ByVal framFramingLabor As Decimal, ByVal framLumber As Decimal, ByVal framTrusses As Decimal, ByVal framSteelBeam As Decimal, ByVal framMiscLumber As Decimal, ByVal framDeckLabor As Decimal, ByVal framDeckMaterial As Decimal, ByVal framInteriorStairs As Decimal, ByVal windReplaceWindows As Decimal, ByVal windNewWindows As Decimal, ByVal windExteriorDoors As Decimal, ByVal windGarageDoors As Decimal, ByVal TotalFoundationFraming As Decimal, ByVal roofRoofMaterial As Decimal, ByVal roofRoofLabor As Decimal, ByVal roofRemoveOldRoofing As Decimal, ByVal roofRoofDeckRepairs As Decimal, ByVal GutterRemove As Decimal, ByVal GutterNew As Decimal, ByVal sideSidingMaterial As Decimal, ByVal sideSidingLabor As Decimal, ByVal sideRemoveOld As Decimal, ByVal sideRepairsToWalls As Decimal, ByVal sideUnderInsulation As Decimal, ByVal TotalRoofSiding As Decimal) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (CN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CN")
            Else
                command.Parameters(0).Value = CType(CN,String)
            End If
            If (CJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CJ")
            Else
                command.Parameters(1).Value = CType(CJ,String)
            End If
            command.Parameters(2).Value = CType(dElectrical,Decimal)
            command.Parameters(3).Value = CType(dRemoveEleService,Decimal)
            command.Parameters(4).Value = CType(dRemoveGas,Decimal)
            command.Parameters(5).Value = CType(dPlumbing,Decimal)
            command.Parameters(6).Value = CType(dCab,Decimal)
            command.Parameters(7).Value = CType(dFlooring,Decimal)
            command.Parameters(8).Value = CType(dMiscLabor,Decimal)
            command.Parameters(9).Value = CType(dCeramic,Decimal)
            command.Parameters(10).Value = CType(dSheetrock,Decimal)
            command.Parameters(11).Value = CType(dFraming,Decimal)
            command.Parameters(12).Value = CType(dFoundation,Decimal)
            command.Parameters(13).Value = CType(dLandscaping,Decimal)
            command.Parameters(14).Value = CType(dAuxBuilding,Decimal)
            command.Parameters(15).Value = CType(dDumpster,Decimal)
            command.Parameters(16).Value = CType(dTFCallFirst,Boolean)
            command.Parameters(17).Value = CType(dTFRoadOpen,Boolean)
            command.Parameters(18).Value = CType(dTFPhoneDisconnect,Boolean)
            command.Parameters(19).Value = CType(dTFEleDisconnect,Boolean)
            command.Parameters(20).Value = CType(dTFWaterTurnOff,Boolean)
            command.Parameters(21).Value = CType(dTFLocateSeptic,Boolean)
            command.Parameters(22).Value = CType(dTFBuildingPermit,Boolean)
            command.Parameters(23).Value = CType(dTFLocatePropLine,Boolean)
            command.Parameters(24).Value = CType(dTFLocateWetLands,Boolean)
            command.Parameters(25).Value = CType(dTotalDemoCost,Decimal)
            command.Parameters(26).Value = CType(eTreeRemoval,Decimal)
            command.Parameters(27).Value = CType(eExcavation,Decimal)
            command.Parameters(28).Value = CType(eSlabFill,Decimal)
            command.Parameters(29).Value = CType(eBackFill,Decimal)
            command.Parameters(30).Value = CType(eFootingDrain,Decimal)
            command.Parameters(31).Value = CType(eWaterProof,Decimal)
            command.Parameters(32).Value = CType(eSonoTubes,Decimal)
            command.Parameters(33).Value = CType(eRemoveOilTank,Decimal)
            command.Parameters(34).Value = CType(eEleServiceTrench,Decimal)
            command.Parameters(35).Value = CType(eWaterServiceTrench,Decimal)
            command.Parameters(36).Value = CType(eGasServiceTrench,Decimal)
            command.Parameters(37).Value = CType(eExpandSeptic,Decimal)
            command.Parameters(38).Value = CType(eDriveReplace,Decimal)
            command.Parameters(39).Value = CType(eWaterMainReplace,Decimal)
            command.Parameters(40).Value = CType(eSepticReplace,Decimal)
            command.Parameters(41).Value = CType(lRepairs,Decimal)
            command.Parameters(42).Value = CType(lPlantings,Decimal)
            command.Parameters(43).Value = CType(lPavers,Decimal)
            command.Parameters(44).Value = CType(lRetWalls,Decimal)
            command.Parameters(45).Value = CType(lFeatures,Decimal)
            command.Parameters(46).Value = CType(lTotalExcLandCost,Decimal)
            command.Parameters(47).Value = CType(frExistFooting,Decimal)
            command.Parameters(48).Value = CType(frExistingWalls,Decimal)
            command.Parameters(49).Value = CType(frExistingSlab,Decimal)
            command.Parameters(50).Value = CType(frCapExistSlab,Decimal)
            command.Parameters(51).Value = CType(frWaterProofExisting,Decimal)
            command.Parameters(52).Value = CType(frSumpPump,Decimal)
            command.Parameters(53).Value = CType(frCutNewOpenings,Decimal)
            command.Parameters(54).Value = CType(frExistStoop,Decimal)
            command.Parameters(55).Value = CType(nfFootings,Decimal)
            command.Parameters(56).Value = CType(nfWalls,Decimal)
            command.Parameters(57).Value = CType(nfSlab,Decimal)
            command.Parameters(58).Value = CType(nfStoop,Decimal)
            command.Parameters(59).Value = CType(nfSonoTubes,Decimal)
            command.Parameters(60).Value = CType(nfToothIn,Decimal)
            command.Parameters(61).Value = CType(framFramingLabor,Decimal)
            command.Parameters(62).Value = CType(framLumber,Decimal)
            command.Parameters(63).Value = CType(framTrusses,Decimal)
            command.Parameters(64).Value = CType(framSteelBeam,Decimal)
            command.Parameters(65).Value = CType(framMiscLumber,Decimal)
            command.Parameters(66).Value = CType(framDeckLabor,Decimal)
            command.Parameters(67).Value = CType(framDeckMaterial,Decimal)
            command.Parameters(68).Value = CType(framInteriorStairs,Decimal)
            command.Parameters(69).Value = CType(windReplaceWindows,Decimal)
            command.Parameters(70).Value = CType(windNewWindows,Decimal)
            command.Parameters(71).Value = CType(windExteriorDoors,Decimal)
            command.Parameters(72).Value = CType(windGarageDoors,Decimal)
            command.Parameters(73).Value = CType(TotalFoundationFraming,Decimal)
            command.Parameters(74).Value = CType(roofRoofMaterial,Decimal)
            command.Parameters(75).Value = CType(roofRoofLabor,Decimal)
            command.Parameters(76).Value = CType(roofRemoveOldRoofing,Decimal)
            command.Parameters(77).Value = CType(roofRoofDeckRepairs,Decimal)
            command.Parameters(78).Value = CType(GutterRemove,Decimal)
            command.Parameters(79).Value = CType(GutterNew,Decimal)
            command.Parameters(80).Value = CType(sideSidingMaterial,Decimal)
            command.Parameters(81).Value = CType(sideSidingLabor,Decimal)
            command.Parameters(82).Value = CType(sideRemoveOld,Decimal)
            command.Parameters(83).Value = CType(sideRepairsToWalls,Decimal)
            command.Parameters(84).Value = CType(sideUnderInsulation,Decimal)
            command.Parameters(85).Value = CType(TotalRoofSiding,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteNameJob(ByVal CustomerName As String, ByVal CustomerJob As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            If (CustomerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerName")
            Else
                command.Parameters(0).Value = CType(CustomerName,String)
            End If
            If (CustomerJob Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerJob")
            Else
                command.Parameters(1).Value = CType(CustomerJob,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteName(ByVal CustomerName As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            If (CustomerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerName")
            Else
                command.Parameters(0).Value = CType(CustomerName,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
