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
    Public Class HardCostTwoTableAdapter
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
            tableMapping.DataSetTable = "HardCostTwo"
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("CustomerJob", "CustomerJob")
            tableMapping.ColumnMappings.Add("pWaterMeterReplace", "pWaterMeterReplace")
            tableMapping.ColumnMappings.Add("pFixtures", "pFixtures")
            tableMapping.ColumnMappings.Add("pWellPump", "pWellPump")
            tableMapping.ColumnMappings.Add("pWellTank", "pWellTank")
            tableMapping.ColumnMappings.Add("pReplaceFrozenPipes", "pReplaceFrozenPipes")
            tableMapping.ColumnMappings.Add("pReplaceDamagedWaste", "pReplaceDamagedWaste")
            tableMapping.ColumnMappings.Add("pReplaceGas", "pReplaceGas")
            tableMapping.ColumnMappings.Add("acRoughDuct", "acRoughDuct")
            tableMapping.ColumnMappings.Add("acCompleteAC", "acCompleteAC")
            tableMapping.ColumnMappings.Add("acChaseWork", "acChaseWork")
            tableMapping.ColumnMappings.Add("heatFurnaceReplace", "heatFurnaceReplace")
            tableMapping.ColumnMappings.Add("heatBaseBoardReplace", "heatBaseBoardReplace")
            tableMapping.ColumnMappings.Add("heatNewPexLines", "heatNewPexLines")
            tableMapping.ColumnMappings.Add("heatChimneyLiner", "heatChimneyLiner")
            tableMapping.ColumnMappings.Add("heatChimneyReplace", "heatChimneyReplace")
            tableMapping.ColumnMappings.Add("eleReplaceEleService", "eleReplaceEleService")
            tableMapping.ColumnMappings.Add("eleReplaceElePnl", "eleReplaceElePnl")
            tableMapping.ColumnMappings.Add("eleNewWiring", "eleNewWiring")
            tableMapping.ColumnMappings.Add("eleEleFloorHeat", "eleEleFloorHeat")
            tableMapping.ColumnMappings.Add("TotalMechanicals", "TotalMechanicals")
            tableMapping.ColumnMappings.Add("iInsulationLabor", "iInsulationLabor")
            tableMapping.ColumnMappings.Add("iInsulationMaterial", "iInsulationMaterial")
            tableMapping.ColumnMappings.Add("iFoam", "iFoam")
            tableMapping.ColumnMappings.Add("iFireCaulk", "iFireCaulk")
            tableMapping.ColumnMappings.Add("iSheetrockLabor", "iSheetrockLabor")
            tableMapping.ColumnMappings.Add("iSheetrockMaterial", "iSheetrockMaterial")
            tableMapping.ColumnMappings.Add("TapeNspackle", "TapeNspackle")
            tableMapping.ColumnMappings.Add("TotalInsulationSheetrock", "TotalInsulationSheetrock")
            tableMapping.ColumnMappings.Add("trimTrimMaterial", "trimTrimMaterial")
            tableMapping.ColumnMappings.Add("trimTrimDoorMaterial", "trimTrimDoorMaterial")
            tableMapping.ColumnMappings.Add("trimWindowExtersions", "trimWindowExtersions")
            tableMapping.ColumnMappings.Add("trimTrimLabor", "trimTrimLabor")
            tableMapping.ColumnMappings.Add("trimRailing", "trimRailing")
            tableMapping.ColumnMappings.Add("paintPaintMaterial", "paintPaintMaterial")
            tableMapping.ColumnMappings.Add("paintPaintLabor", "paintPaintLabor")
            tableMapping.ColumnMappings.Add("paintCaulkingMaterial", "paintCaulkingMaterial")
            tableMapping.ColumnMappings.Add("paintExteriorMaterial", "paintExteriorMaterial")
            tableMapping.ColumnMappings.Add("paintExterialLabor", "paintExterialLabor")
            tableMapping.ColumnMappings.Add("cabKitCabMaterial", "cabKitCabMaterial")
            tableMapping.ColumnMappings.Add("cabKitchenTopMaterial", "cabKitchenTopMaterial")
            tableMapping.ColumnMappings.Add("cabBathCabMaterial", "cabBathCabMaterial")
            tableMapping.ColumnMappings.Add("cabBathTopMaterial", "cabBathTopMaterial")
            tableMapping.ColumnMappings.Add("cabMedCab", "cabMedCab")
            tableMapping.ColumnMappings.Add("cabCabinetInstallLabor", "cabCabinetInstallLabor")
            tableMapping.ColumnMappings.Add("TotalTrimCabCost", "TotalTrimCabCost")
            tableMapping.ColumnMappings.Add("Carpeting", "Carpeting")
            tableMapping.ColumnMappings.Add("VinylFlooring", "VinylFlooring")
            tableMapping.ColumnMappings.Add("OakRefinish", "OakRefinish")
            tableMapping.ColumnMappings.Add("OakInstalansFinishNew", "OakInstalansFinishNew")
            tableMapping.ColumnMappings.Add("CeramicTileMaterial", "CeramicTileMaterial")
            tableMapping.ColumnMappings.Add("CeramicTileLabor", "CeramicTileLabor")
            tableMapping.ColumnMappings.Add("TotalCarpetOak", "TotalCarpetOak")
            tableMapping.ColumnMappings.Add("appRange", "appRange")
            tableMapping.ColumnMappings.Add("appHood", "appHood")
            tableMapping.ColumnMappings.Add("appDishWasher", "appDishWasher")
            tableMapping.ColumnMappings.Add("appRefridgerator", "appRefridgerator")
            tableMapping.ColumnMappings.Add("appWasher", "appWasher")
            tableMapping.ColumnMappings.Add("appDrier", "appDrier")
            tableMapping.ColumnMappings.Add("ClosetSystems", "ClosetSystems")
            tableMapping.ColumnMappings.Add("swMechanicFinalizeWork", "swMechanicFinalizeWork")
            tableMapping.ColumnMappings.Add("swWaranteeWork", "swWaranteeWork")
            tableMapping.ColumnMappings.Add("swServiceMaterials", "swServiceMaterials")
            tableMapping.ColumnMappings.Add("FinalCleanup", "FinalCleanup")
            tableMapping.ColumnMappings.Add("TotalApplianceService", "TotalApplianceService")
            tableMapping.ColumnMappings.Add("heatFurnaceRepair", "heatFurnaceRepair")
            tableMapping.ColumnMappings.Add("IdNumber", "IdNumber")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [HardCostTwo] ([CustomerName], [CustomerJob], [pWaterMeterReplace], "& _ 
                "[pFixtures], [pWellPump], [pWellTank], [pReplaceFrozenPipes], [pReplaceDamagedWa"& _ 
                "ste], [pReplaceGas], [acRoughDuct], [acCompleteAC], [acChaseWork], [heatFurnaceR"& _ 
                "eplace], [heatBaseBoardReplace], [heatNewPexLines], [heatChimneyLiner], [heatChi"& _ 
                "mneyReplace], [eleReplaceEleService], [eleReplaceElePnl], [eleNewWiring], [eleEl"& _ 
                "eFloorHeat], [TotalMechanicals], [iInsulationLabor], [iInsulationMaterial], [iFo"& _ 
                "am], [iFireCaulk], [iSheetrockLabor], [iSheetrockMaterial], [TapeNspackle], [Tot"& _ 
                "alInsulationSheetrock], [trimTrimMaterial], [trimTrimDoorMaterial], [trimWindowE"& _ 
                "xtersions], [trimTrimLabor], [trimRailing], [paintPaintMaterial], [paintPaintLab"& _ 
                "or], [paintCaulkingMaterial], [paintExteriorMaterial], [paintExterialLabor], [ca"& _ 
                "bKitCabMaterial], [cabKitchenTopMaterial], [cabBathCabMaterial], [cabBathTopMate"& _ 
                "rial], [cabMedCab], [cabCabinetInstallLabor], [TotalTrimCabCost], [Carpeting], ["& _ 
                "VinylFlooring], [OakRefinish], [OakInstalansFinishNew], [CeramicTileMaterial], ["& _ 
                "CeramicTileLabor], [TotalCarpetOak], [appRange], [appHood], [appDishWasher], [ap"& _ 
                "pRefridgerator], [appWasher], [appDrier], [ClosetSystems], [swMechanicFinalizeWo"& _ 
                "rk], [swWaranteeWork], [swServiceMaterials], [FinalCleanup], [TotalApplianceServ"& _ 
                "ice], [heatFurnaceRepair]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, "& _ 
                "@p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p"& _ 
                "23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36"& _ 
                ", @p37, @p38, @p39, @p40, @p41, @p42, @p43, @p44, @p45, @p46, @p47, @p48, @p49, "& _ 
                "@p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @p59, @p60, @p61, @p62, @p"& _ 
                "63, @p64, @p65, @p66, @p67)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerJob", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "pWaterMeterReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "pFixtures", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "pWellPump", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "pWellTank", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "pReplaceFrozenPipes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "pReplaceDamagedWaste", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "pReplaceGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "acRoughDuct", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "acCompleteAC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "acChaseWork", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "heatFurnaceReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "heatBaseBoardReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "heatNewPexLines", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "heatChimneyLiner", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "heatChimneyReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eleReplaceEleService", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eleReplaceElePnl", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eleNewWiring", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "eleEleFloorHeat", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalMechanicals", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "iInsulationLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "iInsulationMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "iFoam", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "iFireCaulk", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "iSheetrockLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "iSheetrockMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TapeNspackle", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalInsulationSheetrock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p31", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "trimTrimMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p32", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "trimTrimDoorMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p33", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "trimWindowExtersions", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p34", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "trimTrimLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p35", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "trimRailing", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p36", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "paintPaintMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p37", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "paintPaintLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p38", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "paintCaulkingMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p39", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "paintExteriorMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p40", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "paintExterialLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p41", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "cabKitCabMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p42", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "cabKitchenTopMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p43", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "cabBathCabMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p44", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "cabBathTopMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p45", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "cabMedCab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p46", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "cabCabinetInstallLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p47", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalTrimCabCost", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p48", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Carpeting", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p49", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "VinylFlooring", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p50", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OakRefinish", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p51", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OakInstalansFinishNew", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p52", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CeramicTileMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p53", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CeramicTileLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p54", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalCarpetOak", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p55", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "appRange", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p56", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "appHood", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p57", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "appDishWasher", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p58", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "appRefridgerator", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p59", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "appWasher", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p60", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "appDrier", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p61", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ClosetSystems", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p62", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "swMechanicFinalizeWork", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p63", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "swWaranteeWork", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p64", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "swServiceMaterials", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p65", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FinalCleanup", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p66", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalApplianceService", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p67", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "heatFurnaceRepair", Global.System.Data.DataRowVersion.Current, Nothing))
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
            Me._commandCollection(0).CommandText = "SELECT CustomerName, CustomerJob, pWaterMeterReplace, pFixtures, pWellPump, pWel"& _ 
                "lTank, pReplaceFrozenPipes, pReplaceDamagedWaste, pReplaceGas, acRoughDuct, acCo"& _ 
                "mpleteAC, acChaseWork, heatFurnaceReplace, heatBaseBoardReplace, heatNewPexLines"& _ 
                ", heatChimneyLiner, heatChimneyReplace, eleReplaceEleService, eleReplaceElePnl, "& _ 
                "eleNewWiring, eleEleFloorHeat, TotalMechanicals, iInsulationLabor, iInsulationMa"& _ 
                "terial, iFoam, iFireCaulk, iSheetrockLabor, iSheetrockMaterial, TapeNspackle, To"& _ 
                "talInsulationSheetrock, trimTrimMaterial, trimTrimDoorMaterial, trimWindowExters"& _ 
                "ions, trimTrimLabor, trimRailing, paintPaintMaterial, paintPaintLabor, paintCaul"& _ 
                "kingMaterial, paintExteriorMaterial, paintExterialLabor, cabKitCabMaterial, cabK"& _ 
                "itchenTopMaterial, cabBathCabMaterial, cabBathTopMaterial, cabMedCab, cabCabinet"& _ 
                "InstallLabor, TotalTrimCabCost, Carpeting, VinylFlooring, OakRefinish, OakInstal"& _ 
                "ansFinishNew, CeramicTileMaterial, CeramicTileLabor, TotalCarpetOak, appRange, a"& _ 
                "ppHood, appDishWasher, appRefridgerator, appWasher, appDrier, ClosetSystems, swM"& _ 
                "echanicFinalizeWork, swWaranteeWork, swServiceMaterials, FinalCleanup, TotalAppl"& _ 
                "ianceService, heatFurnaceRepair, IdNumber FROM HardCostTwo WHERE (CustomerName ="& _ 
                " @CustomerName) AND (CustomerJob = @CustomerJob)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerJob", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerJob", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE HardCostTwo SET pWaterMeterReplace = @pWaterMeterReplace, pFixtures = @pF"& _ 
                "ixtures, pWellPump = @pWellPump, pWellTank = @pWellTank, pReplaceFrozenPipes = @"& _ 
                "pReplaceFrozenPipes, pReplaceDamagedWaste = @pReplaceDamagedWaste, pReplaceGas ="& _ 
                " @pReplaceGas, acRoughDuct = @acRoughDuct, acCompleteAC = @acCompleteAC, acChase"& _ 
                "Work = @acChaseWork, heatFurnaceReplace = @heatFurnaceReplace, heatBaseBoardRepl"& _ 
                "ace = @heatBaseBoardReplace, heatNewPexLines = @heatNewPexLines, heatChimneyLine"& _ 
                "r = @heatChimneyLiner, heatChimneyReplace = @heatChimneyReplace, eleReplaceEleSe"& _ 
                "rvice = @eleReplaceEleService, eleReplaceElePnl = @eleReplaceElePnl, eleNewWirin"& _ 
                "g = @eleNewWiring, eleEleFloorHeat = @eleEleFloorHeat, TotalMechanicals = @Total"& _ 
                "Mechanicals, iInsulationLabor = @iInsulationLabor, iInsulationMaterial = @iInsul"& _ 
                "ationMaterial, iFoam = @iFoam, iFireCaulk = @iFireCaulk, iSheetrockMaterial = @i"& _ 
                "SheetrockMaterial, iSheetrockLabor = @iSheetrockLabor, TapeNspackle = @TapeNspac"& _ 
                "kle, TotalInsulationSheetrock = @TotalInsulationSheetrock, trimTrimMaterial = @t"& _ 
                "rimTrimMaterial, trimTrimDoorMaterial = @trimTrimDoorMaterial, trimWindowExtersi"& _ 
                "ons = @trimWindowExtersions, trimTrimLabor = @trimTrimLabor, trimRailing = @trim"& _ 
                "Railing, paintPaintMaterial = @paintPaintMaterial, paintPaintLabor = @paintPaint"& _ 
                "Labor, paintCaulkingMaterial = @paintCaulkingMaterial, paintExteriorMaterial = @"& _ 
                "paintExteriorMaterial, paintExterialLabor = @paintExterialLabor, cabKitCabMateri"& _ 
                "al = @cabKitCabMaterial, cabKitchenTopMaterial = @cabKitchenTopMaterial, cabBath"& _ 
                "CabMaterial = @cabBathCabMaterial, cabBathTopMaterial = @cabBathTopMaterial, cab"& _ 
                "MedCab = @cabMedCab, cabCabinetInstallLabor = @cabCabinetInstallLabor, TotalTrim"& _ 
                "CabCost = @TotalTrimCabCost, Carpeting = @Carpeting, VinylFlooring = @VinylFloor"& _ 
                "ing, OakRefinish = @OakRefinish, OakInstalansFinishNew = @OakInstalansFinishNew,"& _ 
                " CeramicTileMaterial = @CeramicTileMaterial, CeramicTileLabor = @CeramicTileLabo"& _ 
                "r, TotalCarpetOak = @TotalCarpetOak, appRange = @appRange, appHood = @appHood, a"& _ 
                "ppDishWasher = @appDishWasher, appRefridgerator = @appRefridgerator, appWasher ="& _ 
                " @appWasher, appDrier = @appDrier, ClosetSystems = @ClosetSystems, swMechanicFin"& _ 
                "alizeWork = @swMechanicFinalizeWork, swWaranteeWork = @swWaranteeWork, swService"& _ 
                "Materials = @swServiceMaterials, FinalCleanup = @FinalCleanup, TotalApplianceSer"& _ 
                "vice = @TotalApplianceService, heatFurnaceRepair = @heatFurnaceRepair WHERE (Cus"& _ 
                "tomerName = @CN) AND (CustomerJob = @CJ)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CN", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CJ", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerJob", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@pWaterMeterReplace", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "pWaterMeterReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@pFixtures", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "pFixtures", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@pWellPump", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "pWellPump", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@pWellTank", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "pWellTank", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@pReplaceFrozenPipes", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "pReplaceFrozenPipes", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@pReplaceDamagedWaste", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "pReplaceDamagedWaste", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@pReplaceGas", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "pReplaceGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@acRoughDuct", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "acRoughDuct", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@acCompleteAC", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "acCompleteAC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@acChaseWork", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "acChaseWork", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@heatFurnaceReplace", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "heatFurnaceReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@heatBaseBoardReplace", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "heatBaseBoardReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@heatNewPexLines", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "heatNewPexLines", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@heatChimneyLiner", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "heatChimneyLiner", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@heatChimneyReplace", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "heatChimneyReplace", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eleReplaceEleService", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eleReplaceEleService", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eleReplaceElePnl", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eleReplaceElePnl", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eleNewWiring", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eleNewWiring", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@eleEleFloorHeat", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "eleEleFloorHeat", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalMechanicals", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "TotalMechanicals", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@iInsulationLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "iInsulationLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@iInsulationMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "iInsulationMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@iFoam", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "iFoam", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@iFireCaulk", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "iFireCaulk", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@iSheetrockMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "iSheetrockMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@iSheetrockLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "iSheetrockLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TapeNspackle", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "TapeNspackle", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalInsulationSheetrock", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "TotalInsulationSheetrock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@trimTrimMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "trimTrimMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@trimTrimDoorMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "trimTrimDoorMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@trimWindowExtersions", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "trimWindowExtersions", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@trimTrimLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "trimTrimLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@trimRailing", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "trimRailing", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@paintPaintMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "paintPaintMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@paintPaintLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "paintPaintLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@paintCaulkingMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "paintCaulkingMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@paintExteriorMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "paintExteriorMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@paintExterialLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "paintExterialLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@cabKitCabMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "cabKitCabMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@cabKitchenTopMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "cabKitchenTopMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@cabBathCabMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "cabBathCabMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@cabBathTopMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "cabBathTopMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@cabMedCab", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "cabMedCab", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@cabCabinetInstallLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "cabCabinetInstallLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalTrimCabCost", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "TotalTrimCabCost", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Carpeting", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "Carpeting", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@VinylFlooring", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "VinylFlooring", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OakRefinish", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "OakRefinish", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OakInstalansFinishNew", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "OakInstalansFinishNew", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CeramicTileMaterial", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "CeramicTileMaterial", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CeramicTileLabor", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "CeramicTileLabor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalCarpetOak", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "TotalCarpetOak", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@appRange", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "appRange", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@appHood", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "appHood", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@appDishWasher", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "appDishWasher", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@appRefridgerator", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "appRefridgerator", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@appWasher", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "appWasher", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@appDrier", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "appDrier", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ClosetSystems", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "ClosetSystems", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@swMechanicFinalizeWork", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "swMechanicFinalizeWork", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@swWaranteeWork", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "swWaranteeWork", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@swServiceMaterials", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "swServiceMaterials", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FinalCleanup", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "FinalCleanup", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalApplianceService", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "TotalApplianceService", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@heatFurnaceRepair", Global.System.Data.SqlDbType.Decimal, 19, Global.System.Data.ParameterDirection.Input, true, CType(18,Byte), CType(2,Byte), "heatFurnaceRepair", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM HardCostTwo WHERE (CustomerName = @CustomerName) AND (CustomerJob = "& _ 
                "@CustomerJob)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerJob", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerJob", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM HardCostTwo WHERE (CustomerName = @CustomerName)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNameJob(ByVal dataTable As DataSet1.HardCostTwoDataTable, ByVal CustomerName As String, ByVal CustomerJob As String) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.HardCostTwoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateHardCostTwo(ByVal CN As String, ByVal CJ As String, ByVal pWaterMeterReplace As Decimal, ByVal pFixtures As Decimal, ByVal pWellPump As Decimal, ByVal pWellTank As Decimal, ByVal pReplaceFrozenPipes As Decimal, ByVal pReplaceDamagedWaste As Decimal, ByVal pReplaceGas As Decimal, ByVal acRoughDuct As Decimal, ByVal acCompleteAC As Decimal, ByVal acChaseWork As Decimal, ByVal heatFurnaceReplace As Decimal, ByVal heatBaseBoardReplace As Decimal, ByVal heatNewPexLines As Decimal, ByVal heatChimneyLiner As Decimal, ByVal heatChimneyReplace As Decimal, ByVal eleReplaceEleService As Decimal, ByVal eleReplaceElePnl As Decimal, ByVal eleNewWiring As Decimal, ByVal eleEleFloorHeat As Decimal, ByVal TotalMechanicals As Decimal, ByVal iInsulationLabor As Decimal, ByVal iInsulationMaterial As Decimal, ByVal iFoam As Decimal, ByVal iFireCaulk As Decimal, ByVal iSheetrockMaterial As Decimal, ByVal iSheetrockLabor As Decimal, ByVal TapeNspackle As Decimal, ByVal TotalInsulationSheetrock As Decimal, ByVal trimTrimMaterial As Decimal, ByVal trimTrimDoorMaterial As Decimal, ByVal trimWindowExtersions As Decimal, ByVal trimTrimLabor As Decimal, ByVal trimRailing As Decimal, ByVal paintPaintMaterial As Decimal, ByVal paintPaintLabor As Decimal, ByVal paintCaulkingMaterial As Decimal, ByVal paintExteriorMaterial As Decimal, ByVal paintExterialLabor As Decimal, ByVal cabKitCabMaterial As Decimal, ByVal cabKitchenTopMaterial As Decimal, ByVal cabBathCabMaterial As Decimal, ByVal cabBathTopMaterial As Decimal, ByVal cabMedCab As Decimal, ByVal cabCabinetInstallLabor As Decimal, ByVal TotalTrimCabCost As Decimal, ByVal Carpeting As Decimal, ByVal VinylFlooring As Decimal, ByVal OakRefinish As Decimal, ByVal OakInstalansFinishNew As Decimal, ByVal CeramicTileMaterial As Decimal, ByVal CeramicTileLabor As Decimal, ByVal TotalCarpetOak As Decimal, ByVal appRange As Decimal, ByVal appHood As Decimal, ByVal appDishWasher As Decimal, ByVal appRefridgerator As Decimal, ByVal appWasher As Decimal, ByVal appDrier As Decimal, ByVal ClosetSystems As Decimal, ByVal swMechanicFinalizeWork As Decimal, ByVal swWaranteeWork As Decimal, ByVal swServiceMaterials As Decimal, ByVal FinalCleanup As Decimal, ByVal TotalApplianceService As Decimal, ByVal heatFurnaceRepair As Decimal) As Integer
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
            command.Parameters(2).Value = CType(pWaterMeterReplace,Decimal)
            command.Parameters(3).Value = CType(pFixtures,Decimal)
            command.Parameters(4).Value = CType(pWellPump,Decimal)
            command.Parameters(5).Value = CType(pWellTank,Decimal)
            command.Parameters(6).Value = CType(pReplaceFrozenPipes,Decimal)
            command.Parameters(7).Value = CType(pReplaceDamagedWaste,Decimal)
            command.Parameters(8).Value = CType(pReplaceGas,Decimal)
            command.Parameters(9).Value = CType(acRoughDuct,Decimal)
            command.Parameters(10).Value = CType(acCompleteAC,Decimal)
            command.Parameters(11).Value = CType(acChaseWork,Decimal)
            command.Parameters(12).Value = CType(heatFurnaceReplace,Decimal)
            command.Parameters(13).Value = CType(heatBaseBoardReplace,Decimal)
            command.Parameters(14).Value = CType(heatNewPexLines,Decimal)
            command.Parameters(15).Value = CType(heatChimneyLiner,Decimal)
            command.Parameters(16).Value = CType(heatChimneyReplace,Decimal)
            command.Parameters(17).Value = CType(eleReplaceEleService,Decimal)
            command.Parameters(18).Value = CType(eleReplaceElePnl,Decimal)
            command.Parameters(19).Value = CType(eleNewWiring,Decimal)
            command.Parameters(20).Value = CType(eleEleFloorHeat,Decimal)
            command.Parameters(21).Value = CType(TotalMechanicals,Decimal)
            command.Parameters(22).Value = CType(iInsulationLabor,Decimal)
            command.Parameters(23).Value = CType(iInsulationMaterial,Decimal)
            command.Parameters(24).Value = CType(iFoam,Decimal)
            command.Parameters(25).Value = CType(iFireCaulk,Decimal)
            command.Parameters(26).Value = CType(iSheetrockMaterial,Decimal)
            command.Parameters(27).Value = CType(iSheetrockLabor,Decimal)
            command.Parameters(28).Value = CType(TapeNspackle,Decimal)
            command.Parameters(29).Value = CType(TotalInsulationSheetrock,Decimal)
            command.Parameters(30).Value = CType(trimTrimMaterial,Decimal)
            command.Parameters(31).Value = CType(trimTrimDoorMaterial,Decimal)
            command.Parameters(32).Value = CType(trimWindowExtersions,Decimal)
            command.Parameters(33).Value = CType(trimTrimLabor,Decimal)
            command.Parameters(34).Value = CType(trimRailing,Decimal)
            command.Parameters(35).Value = CType(paintPaintMaterial,Decimal)
            command.Parameters(36).Value = CType(paintPaintLabor,Decimal)
            command.Parameters(37).Value = CType(paintCaulkingMaterial,Decimal)
            command.Parameters(38).Value = CType(paintExteriorMaterial,Decimal)
            command.Parameters(39).Value = CType(paintExterialLabor,Decimal)
            command.Parameters(40).Value = CType(cabKitCabMaterial,Decimal)
            command.Parameters(41).Value = CType(cabKitchenTopMaterial,Decimal)
            command.Parameters(42).Value = CType(cabBathCabMaterial,Decimal)
            command.Parameters(43).Value = CType(cabBathTopMaterial,Decimal)
            command.Parameters(44).Value = CType(cabMedCab,Decimal)
            command.Parameters(45).Value = CType(cabCabinetInstallLabor,Decimal)
            command.Parameters(46).Value = CType(TotalTrimCabCost,Decimal)
            command.Parameters(47).Value = CType(Carpeting,Decimal)
            command.Parameters(48).Value = CType(VinylFlooring,Decimal)
            command.Parameters(49).Value = CType(OakRefinish,Decimal)
            command.Parameters(50).Value = CType(OakInstalansFinishNew,Decimal)
            command.Parameters(51).Value = CType(CeramicTileMaterial,Decimal)
            command.Parameters(52).Value = CType(CeramicTileLabor,Decimal)
            command.Parameters(53).Value = CType(TotalCarpetOak,Decimal)
            command.Parameters(54).Value = CType(appRange,Decimal)
            command.Parameters(55).Value = CType(appHood,Decimal)
            command.Parameters(56).Value = CType(appDishWasher,Decimal)
            command.Parameters(57).Value = CType(appRefridgerator,Decimal)
            command.Parameters(58).Value = CType(appWasher,Decimal)
            command.Parameters(59).Value = CType(appDrier,Decimal)
            command.Parameters(60).Value = CType(ClosetSystems,Decimal)
            command.Parameters(61).Value = CType(swMechanicFinalizeWork,Decimal)
            command.Parameters(62).Value = CType(swWaranteeWork,Decimal)
            command.Parameters(63).Value = CType(swServiceMaterials,Decimal)
            command.Parameters(64).Value = CType(FinalCleanup,Decimal)
            command.Parameters(65).Value = CType(TotalApplianceService,Decimal)
            command.Parameters(66).Value = CType(heatFurnaceRepair,Decimal)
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
