Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HardCostTwoDataTable
        Inherits Global.System.Data.TypedTableBase(Of HardCostTwoRow)
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerJob As Global.System.Data.DataColumn
        
        Private columnpWaterMeterReplace As Global.System.Data.DataColumn
        
        Private columnpFixtures As Global.System.Data.DataColumn
        
        Private columnpWellPump As Global.System.Data.DataColumn
        
        Private columnpWellTank As Global.System.Data.DataColumn
        
        Private columnpReplaceFrozenPipes As Global.System.Data.DataColumn
        
        Private columnpReplaceDamagedWaste As Global.System.Data.DataColumn
        
        Private columnpReplaceGas As Global.System.Data.DataColumn
        
        Private columnacRoughDuct As Global.System.Data.DataColumn
        
        Private columnacCompleteAC As Global.System.Data.DataColumn
        
        Private columnacChaseWork As Global.System.Data.DataColumn
        
        Private columnheatFurnaceReplace As Global.System.Data.DataColumn
        
        Private columnheatBaseBoardReplace As Global.System.Data.DataColumn
        
        Private columnheatNewPexLines As Global.System.Data.DataColumn
        
        Private columnheatChimneyLiner As Global.System.Data.DataColumn
        
        Private columnheatChimneyReplace As Global.System.Data.DataColumn
        
        Private columneleReplaceEleService As Global.System.Data.DataColumn
        
        Private columneleReplaceElePnl As Global.System.Data.DataColumn
        
        Private columneleNewWiring As Global.System.Data.DataColumn
        
        Private columneleEleFloorHeat As Global.System.Data.DataColumn
        
        Private columnTotalMechanicals As Global.System.Data.DataColumn
        
        Private columniInsulationLabor As Global.System.Data.DataColumn
        
        Private columniInsulationMaterial As Global.System.Data.DataColumn
        
        Private columniFoam As Global.System.Data.DataColumn
        
        Private columniFireCaulk As Global.System.Data.DataColumn
        
        Private columniSheetrockLabor As Global.System.Data.DataColumn
        
        Private columniSheetrockMaterial As Global.System.Data.DataColumn
        
        Private columnTapeNspackle As Global.System.Data.DataColumn
        
        Private columnTotalInsulationSheetrock As Global.System.Data.DataColumn
        
        Private columntrimTrimMaterial As Global.System.Data.DataColumn
        
        Private columntrimTrimDoorMaterial As Global.System.Data.DataColumn
        
        Private columntrimWindowExtersions As Global.System.Data.DataColumn
        
        Private columntrimTrimLabor As Global.System.Data.DataColumn
        
        Private columntrimRailing As Global.System.Data.DataColumn
        
        Private columnpaintPaintMaterial As Global.System.Data.DataColumn
        
        Private columnpaintPaintLabor As Global.System.Data.DataColumn
        
        Private columnpaintCaulkingMaterial As Global.System.Data.DataColumn
        
        Private columnpaintExteriorMaterial As Global.System.Data.DataColumn
        
        Private columnpaintExterialLabor As Global.System.Data.DataColumn
        
        Private columncabKitCabMaterial As Global.System.Data.DataColumn
        
        Private columncabKitchenTopMaterial As Global.System.Data.DataColumn
        
        Private columncabBathCabMaterial As Global.System.Data.DataColumn
        
        Private columncabBathTopMaterial As Global.System.Data.DataColumn
        
        Private columncabMedCab As Global.System.Data.DataColumn
        
        Private columncabCabinetInstallLabor As Global.System.Data.DataColumn
        
        Private columnTotalTrimCabCost As Global.System.Data.DataColumn
        
        Private columnCarpeting As Global.System.Data.DataColumn
        
        Private columnVinylFlooring As Global.System.Data.DataColumn
        
        Private columnOakRefinish As Global.System.Data.DataColumn
        
        Private columnOakInstalansFinishNew As Global.System.Data.DataColumn
        
        Private columnCeramicTileMaterial As Global.System.Data.DataColumn
        
        Private columnCeramicTileLabor As Global.System.Data.DataColumn
        
        Private columnTotalCarpetOak As Global.System.Data.DataColumn
        
        Private columnappRange As Global.System.Data.DataColumn
        
        Private columnappHood As Global.System.Data.DataColumn
        
        Private columnappDishWasher As Global.System.Data.DataColumn
        
        Private columnappRefridgerator As Global.System.Data.DataColumn
        
        Private columnappWasher As Global.System.Data.DataColumn
        
        Private columnappDrier As Global.System.Data.DataColumn
        
        Private columnClosetSystems As Global.System.Data.DataColumn
        
        Private columnswMechanicFinalizeWork As Global.System.Data.DataColumn
        
        Private columnswWaranteeWork As Global.System.Data.DataColumn
        
        Private columnswServiceMaterials As Global.System.Data.DataColumn
        
        Private columnFinalCleanup As Global.System.Data.DataColumn
        
        Private columnTotalApplianceService As Global.System.Data.DataColumn
        
        Private columnheatFurnaceRepair As Global.System.Data.DataColumn
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HardCostTwoRowChanging As HardCostTwoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HardCostTwoRowChanged As HardCostTwoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HardCostTwoRowDeleting As HardCostTwoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HardCostTwoRowDeleted As HardCostTwoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddHardCostTwoRow(ByVal row As HardCostTwoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddHardCostTwoRow( _
                    ByVal CustomerName As String,  _
                    ByVal CustomerJob As String,  _
                    ByVal pWaterMeterReplace As Decimal,  _
                    ByVal pFixtures As Decimal,  _
                    ByVal pWellPump As Decimal,  _
                    ByVal pWellTank As Decimal,  _
                    ByVal pReplaceFrozenPipes As Decimal,  _
                    ByVal pReplaceDamagedWaste As Decimal,  _
                    ByVal pReplaceGas As Decimal,  _
                    ByVal acRoughDuct As Decimal,  _
                    ByVal acCompleteAC As Decimal,  _
                    ByVal acChaseWork As Decimal,  _
                    ByVal heatFurnaceReplace As Decimal,  _
                    ByVal heatBaseBoardReplace As Decimal,  _
                    ByVal heatNewPexLines As Decimal,  _
                    ByVal heatChimneyLiner As Decimal,  _
                    ByVal heatChimneyReplace As Decimal,  _
                    ByVal eleReplaceEleService As Decimal,  _
                    ByVal eleReplaceElePnl As Decimal,  _
                    ByVal eleNewWiring As Decimal,  _
                    ByVal eleEleFloorHeat As Decimal,  _
                    ByVal TotalMechanicals As Decimal,  _
                    ByVal iInsulationLabor As Decimal,  _
                    ByVal iInsulationMaterial As Decimal,  _
                    ByVal iFoam As Decimal,  _
                    ByVal iFireCaulk As Decimal,  _
                    ByVal iSheetrockLabor As Decimal,  _
                    ByVal iSheetrockMaterial As Decimal,  _
                    ByVal TapeNspackle As Decimal,  _
                    ByVal TotalInsulationSheetrock As Decimal,  _
                    ByVal trimTrimMaterial As Decimal,  _
                    ByVal trimTrimDoorMaterial As Decimal,  _
                    ByVal trimWindowExtersions As Decimal,  _
                    ByVal trimTrimLabor As Decimal,  _
                    ByVal trimRailing As Decimal,  _
                    ByVal paintPaintMaterial As Decimal,  _
                    ByVal paintPaintLabor As Decimal,  _
                    ByVal paintCaulkingMaterial As Decimal,  _
                    ByVal paintExteriorMaterial As Decimal,  _
                    ByVal paintExterialLabor As Decimal,  _
                    ByVal cabKitCabMaterial As Decimal,  _
                    ByVal cabKitchenTopMaterial As Decimal,  _
                    ByVal cabBathCabMaterial As Decimal,  _
                    ByVal cabBathTopMaterial As Decimal,  _
                    ByVal cabMedCab As Decimal,  _
                    ByVal cabCabinetInstallLabor As Decimal,  _
                    ByVal TotalTrimCabCost As Decimal,  _
                    ByVal Carpeting As Decimal,  _
                    ByVal VinylFlooring As Decimal,  _
                    ByVal OakRefinish As Decimal,  _
                    ByVal OakInstalansFinishNew As Decimal,  _
                    ByVal CeramicTileMaterial As Decimal,  _
                    ByVal CeramicTileLabor As Decimal,  _
                    ByVal TotalCarpetOak As Decimal,  _
                    ByVal appRange As Decimal,  _
                    ByVal appHood As Decimal,  _
                    ByVal appDishWasher As Decimal,  _
                    ByVal appRefridgerator As Decimal,  _
                    ByVal appWasher As Decimal,  _
                    ByVal appDrier As Decimal,  _
                    ByVal ClosetSystems As Decimal,  _
                    ByVal swMechanicFinalizeWork As Decimal,  _
                    ByVal swWaranteeWork As Decimal,  _
                    ByVal swServiceMaterials As Decimal,  _
                    ByVal FinalCleanup As Decimal,  _
                    ByVal TotalApplianceService As Decimal,  _
                    ByVal heatFurnaceRepair As Decimal) As HardCostTwoRow
            Dim rowHardCostTwoRow As HardCostTwoRow = CType(Me.NewRow,HardCostTwoRow)
            Dim columnValuesArray() As Object = New Object() {CustomerName, CustomerJob, pWaterMeterReplace, pFixtures, pWellPump, pWellTank, pReplaceFrozenPipes, pReplaceDamagedWaste, pReplaceGas, acRoughDuct, acCompleteAC, acChaseWork, heatFurnaceReplace, heatBaseBoardReplace, heatNewPexLines, heatChimneyLiner, heatChimneyReplace, eleReplaceEleService, eleReplaceElePnl, eleNewWiring, eleEleFloorHeat, TotalMechanicals, iInsulationLabor, iInsulationMaterial, iFoam, iFireCaulk, iSheetrockLabor, iSheetrockMaterial, TapeNspackle, TotalInsulationSheetrock, trimTrimMaterial, trimTrimDoorMaterial, trimWindowExtersions, trimTrimLabor, trimRailing, paintPaintMaterial, paintPaintLabor, paintCaulkingMaterial, paintExteriorMaterial, paintExterialLabor, cabKitCabMaterial, cabKitchenTopMaterial, cabBathCabMaterial, cabBathTopMaterial, cabMedCab, cabCabinetInstallLabor, TotalTrimCabCost, Carpeting, VinylFlooring, OakRefinish, OakInstalansFinishNew, CeramicTileMaterial, CeramicTileLabor, TotalCarpetOak, appRange, appHood, appDishWasher, appRefridgerator, appWasher, appDrier, ClosetSystems, swMechanicFinalizeWork, swWaranteeWork, swServiceMaterials, FinalCleanup, TotalApplianceService, heatFurnaceRepair, Nothing}
            rowHardCostTwoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHardCostTwoRow)
            Return rowHardCostTwoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdNumber(ByVal IdNumber As Integer) As HardCostTwoRow
            Return CType(Me.Rows.Find(New Object() {IdNumber}),HardCostTwoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HardCostTwoDataTable = CType(MyBase.Clone,HardCostTwoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HardCostTwoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerJob = MyBase.Columns("CustomerJob")
            Me.columnpWaterMeterReplace = MyBase.Columns("pWaterMeterReplace")
            Me.columnpFixtures = MyBase.Columns("pFixtures")
            Me.columnpWellPump = MyBase.Columns("pWellPump")
            Me.columnpWellTank = MyBase.Columns("pWellTank")
            Me.columnpReplaceFrozenPipes = MyBase.Columns("pReplaceFrozenPipes")
            Me.columnpReplaceDamagedWaste = MyBase.Columns("pReplaceDamagedWaste")
            Me.columnpReplaceGas = MyBase.Columns("pReplaceGas")
            Me.columnacRoughDuct = MyBase.Columns("acRoughDuct")
            Me.columnacCompleteAC = MyBase.Columns("acCompleteAC")
            Me.columnacChaseWork = MyBase.Columns("acChaseWork")
            Me.columnheatFurnaceReplace = MyBase.Columns("heatFurnaceReplace")
            Me.columnheatBaseBoardReplace = MyBase.Columns("heatBaseBoardReplace")
            Me.columnheatNewPexLines = MyBase.Columns("heatNewPexLines")
            Me.columnheatChimneyLiner = MyBase.Columns("heatChimneyLiner")
            Me.columnheatChimneyReplace = MyBase.Columns("heatChimneyReplace")
            Me.columneleReplaceEleService = MyBase.Columns("eleReplaceEleService")
            Me.columneleReplaceElePnl = MyBase.Columns("eleReplaceElePnl")
            Me.columneleNewWiring = MyBase.Columns("eleNewWiring")
            Me.columneleEleFloorHeat = MyBase.Columns("eleEleFloorHeat")
            Me.columnTotalMechanicals = MyBase.Columns("TotalMechanicals")
            Me.columniInsulationLabor = MyBase.Columns("iInsulationLabor")
            Me.columniInsulationMaterial = MyBase.Columns("iInsulationMaterial")
            Me.columniFoam = MyBase.Columns("iFoam")
            Me.columniFireCaulk = MyBase.Columns("iFireCaulk")
            Me.columniSheetrockLabor = MyBase.Columns("iSheetrockLabor")
            Me.columniSheetrockMaterial = MyBase.Columns("iSheetrockMaterial")
            Me.columnTapeNspackle = MyBase.Columns("TapeNspackle")
            Me.columnTotalInsulationSheetrock = MyBase.Columns("TotalInsulationSheetrock")
            Me.columntrimTrimMaterial = MyBase.Columns("trimTrimMaterial")
            Me.columntrimTrimDoorMaterial = MyBase.Columns("trimTrimDoorMaterial")
            Me.columntrimWindowExtersions = MyBase.Columns("trimWindowExtersions")
            Me.columntrimTrimLabor = MyBase.Columns("trimTrimLabor")
            Me.columntrimRailing = MyBase.Columns("trimRailing")
            Me.columnpaintPaintMaterial = MyBase.Columns("paintPaintMaterial")
            Me.columnpaintPaintLabor = MyBase.Columns("paintPaintLabor")
            Me.columnpaintCaulkingMaterial = MyBase.Columns("paintCaulkingMaterial")
            Me.columnpaintExteriorMaterial = MyBase.Columns("paintExteriorMaterial")
            Me.columnpaintExterialLabor = MyBase.Columns("paintExterialLabor")
            Me.columncabKitCabMaterial = MyBase.Columns("cabKitCabMaterial")
            Me.columncabKitchenTopMaterial = MyBase.Columns("cabKitchenTopMaterial")
            Me.columncabBathCabMaterial = MyBase.Columns("cabBathCabMaterial")
            Me.columncabBathTopMaterial = MyBase.Columns("cabBathTopMaterial")
            Me.columncabMedCab = MyBase.Columns("cabMedCab")
            Me.columncabCabinetInstallLabor = MyBase.Columns("cabCabinetInstallLabor")
            Me.columnTotalTrimCabCost = MyBase.Columns("TotalTrimCabCost")
            Me.columnCarpeting = MyBase.Columns("Carpeting")
            Me.columnVinylFlooring = MyBase.Columns("VinylFlooring")
            Me.columnOakRefinish = MyBase.Columns("OakRefinish")
            Me.columnOakInstalansFinishNew = MyBase.Columns("OakInstalansFinishNew")
            Me.columnCeramicTileMaterial = MyBase.Columns("CeramicTileMaterial")
            Me.columnCeramicTileLabor = MyBase.Columns("CeramicTileLabor")
            Me.columnTotalCarpetOak = MyBase.Columns("TotalCarpetOak")
            Me.columnappRange = MyBase.Columns("appRange")
            Me.columnappHood = MyBase.Columns("appHood")
            Me.columnappDishWasher = MyBase.Columns("appDishWasher")
            Me.columnappRefridgerator = MyBase.Columns("appRefridgerator")
            Me.columnappWasher = MyBase.Columns("appWasher")
            Me.columnappDrier = MyBase.Columns("appDrier")
            Me.columnClosetSystems = MyBase.Columns("ClosetSystems")
            Me.columnswMechanicFinalizeWork = MyBase.Columns("swMechanicFinalizeWork")
            Me.columnswWaranteeWork = MyBase.Columns("swWaranteeWork")
            Me.columnswServiceMaterials = MyBase.Columns("swServiceMaterials")
            Me.columnFinalCleanup = MyBase.Columns("FinalCleanup")
            Me.columnTotalApplianceService = MyBase.Columns("TotalApplianceService")
            Me.columnheatFurnaceRepair = MyBase.Columns("heatFurnaceRepair")
            Me.columnIdNumber = MyBase.Columns("IdNumber")
        End Sub
        
    End Class
    
End Class
