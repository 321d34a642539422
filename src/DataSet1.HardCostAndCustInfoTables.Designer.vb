Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HardCostDataTable
        Inherits Global.System.Data.TypedTableBase(Of HardCostRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerJob = New Global.System.Data.DataColumn("CustomerJob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerJob)
            Me.columndElectrical = New Global.System.Data.DataColumn("dElectrical", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndElectrical)
            Me.columndRemoveEleService = New Global.System.Data.DataColumn("dRemoveEleService", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndRemoveEleService)
            Me.columndRemoveGas = New Global.System.Data.DataColumn("dRemoveGas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndRemoveGas)
            Me.columndPlumbing = New Global.System.Data.DataColumn("dPlumbing", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndPlumbing)
            Me.columndCab = New Global.System.Data.DataColumn("dCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndCab)
            Me.columndFlooring = New Global.System.Data.DataColumn("dFlooring", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndFlooring)
            Me.columndMiscLabor = New Global.System.Data.DataColumn("dMiscLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndMiscLabor)
            Me.columndCeramic = New Global.System.Data.DataColumn("dCeramic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndCeramic)
            Me.columndSheetrock = New Global.System.Data.DataColumn("dSheetrock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSheetrock)
            Me.columndFraming = New Global.System.Data.DataColumn("dFraming", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndFraming)
            Me.columndFoundation = New Global.System.Data.DataColumn("dFoundation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndFoundation)
            Me.columndLandscaping = New Global.System.Data.DataColumn("dLandscaping", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLandscaping)
            Me.columndAuxBuilding = New Global.System.Data.DataColumn("dAuxBuilding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndAuxBuilding)
            Me.columndDumpster = New Global.System.Data.DataColumn("dDumpster", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDumpster)
            Me.columndTFCallFirst = New Global.System.Data.DataColumn("dTFCallFirst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFCallFirst)
            Me.columndTFRoadOpen = New Global.System.Data.DataColumn("dTFRoadOpen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFRoadOpen)
            Me.columndTFPhoneDisconnect = New Global.System.Data.DataColumn("dTFPhoneDisconnect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFPhoneDisconnect)
            Me.columndTFEleDisconnect = New Global.System.Data.DataColumn("dTFEleDisconnect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFEleDisconnect)
            Me.columndTFWaterTurnOff = New Global.System.Data.DataColumn("dTFWaterTurnOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFWaterTurnOff)
            Me.columndTFLocateSeptic = New Global.System.Data.DataColumn("dTFLocateSeptic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFLocateSeptic)
            Me.columndTFBuildingPermit = New Global.System.Data.DataColumn("dTFBuildingPermit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFBuildingPermit)
            Me.columndTFLocatePropLine = New Global.System.Data.DataColumn("dTFLocatePropLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFLocatePropLine)
            Me.columndTFLocateWetLands = New Global.System.Data.DataColumn("dTFLocateWetLands", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTFLocateWetLands)
            Me.columndTotalDemoCost = New Global.System.Data.DataColumn("dTotalDemoCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTotalDemoCost)
            Me.columneTreeRemoval = New Global.System.Data.DataColumn("eTreeRemoval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneTreeRemoval)
            Me.columneExcavation = New Global.System.Data.DataColumn("eExcavation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneExcavation)
            Me.columneSlabFill = New Global.System.Data.DataColumn("eSlabFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneSlabFill)
            Me.columneBackFill = New Global.System.Data.DataColumn("eBackFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneBackFill)
            Me.columneFootingDrain = New Global.System.Data.DataColumn("eFootingDrain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFootingDrain)
            Me.columneWaterProof = New Global.System.Data.DataColumn("eWaterProof", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneWaterProof)
            Me.columneSonoTubes = New Global.System.Data.DataColumn("eSonoTubes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneSonoTubes)
            Me.columneRemoveOilTank = New Global.System.Data.DataColumn("eRemoveOilTank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneRemoveOilTank)
            Me.columneEleServiceTrench = New Global.System.Data.DataColumn("eEleServiceTrench", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneEleServiceTrench)
            Me.columneWaterServiceTrench = New Global.System.Data.DataColumn("eWaterServiceTrench", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneWaterServiceTrench)
            Me.columneGasServiceTrench = New Global.System.Data.DataColumn("eGasServiceTrench", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneGasServiceTrench)
            Me.columneExpandSeptic = New Global.System.Data.DataColumn("eExpandSeptic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneExpandSeptic)
            Me.columneDriveReplace = New Global.System.Data.DataColumn("eDriveReplace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneDriveReplace)
            Me.columneWaterMainReplace = New Global.System.Data.DataColumn("eWaterMainReplace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneWaterMainReplace)
            Me.columneSepticReplace = New Global.System.Data.DataColumn("eSepticReplace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneSepticReplace)
            Me.columnlRepairs = New Global.System.Data.DataColumn("lRepairs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlRepairs)
            Me.columnlPlantings = New Global.System.Data.DataColumn("lPlantings", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlPlantings)
            Me.columnlPavers = New Global.System.Data.DataColumn("lPavers", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlPavers)
            Me.columnlRetWalls = New Global.System.Data.DataColumn("lRetWalls", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlRetWalls)
            Me.columnlFeatures = New Global.System.Data.DataColumn("lFeatures", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlFeatures)
            Me.columnlTotalExcLandCost = New Global.System.Data.DataColumn("lTotalExcLandCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlTotalExcLandCost)
            Me.columnfrExistFooting = New Global.System.Data.DataColumn("frExistFooting", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrExistFooting)
            Me.columnfrExistingWalls = New Global.System.Data.DataColumn("frExistingWalls", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrExistingWalls)
            Me.columnfrExistingSlab = New Global.System.Data.DataColumn("frExistingSlab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrExistingSlab)
            Me.columnfrCapExistSlab = New Global.System.Data.DataColumn("frCapExistSlab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrCapExistSlab)
            Me.columnfrWaterProofExisting = New Global.System.Data.DataColumn("frWaterProofExisting", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrWaterProofExisting)
            Me.columnfrSumpPump = New Global.System.Data.DataColumn("frSumpPump", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrSumpPump)
            Me.columnfrCutNewOpenings = New Global.System.Data.DataColumn("frCutNewOpenings", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrCutNewOpenings)
            Me.columnfrExistStoop = New Global.System.Data.DataColumn("frExistStoop", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrExistStoop)
            Me.columnnfFootings = New Global.System.Data.DataColumn("nfFootings", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnfFootings)
            Me.columnnfWalls = New Global.System.Data.DataColumn("nfWalls", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnfWalls)
            Me.columnnfSlab = New Global.System.Data.DataColumn("nfSlab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnfSlab)
            Me.columnnfStoop = New Global.System.Data.DataColumn("nfStoop", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnfStoop)
            Me.columnnfSonoTubes = New Global.System.Data.DataColumn("nfSonoTubes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnfSonoTubes)
            Me.columnnfToothIn = New Global.System.Data.DataColumn("nfToothIn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnfToothIn)
            Me.columnframFramingLabor = New Global.System.Data.DataColumn("framFramingLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframFramingLabor)
            Me.columnframLumber = New Global.System.Data.DataColumn("framLumber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframLumber)
            Me.columnframTrusses = New Global.System.Data.DataColumn("framTrusses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframTrusses)
            Me.columnframSteelBeam = New Global.System.Data.DataColumn("framSteelBeam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframSteelBeam)
            Me.columnframMiscLumber = New Global.System.Data.DataColumn("framMiscLumber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframMiscLumber)
            Me.columnframDeckLabor = New Global.System.Data.DataColumn("framDeckLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframDeckLabor)
            Me.columnframDeckMaterial = New Global.System.Data.DataColumn("framDeckMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframDeckMaterial)
            Me.columnframInteriorStairs = New Global.System.Data.DataColumn("framInteriorStairs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframInteriorStairs)
            Me.columnwindReplaceWindows = New Global.System.Data.DataColumn("windReplaceWindows", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwindReplaceWindows)
            Me.columnwindNewWindows = New Global.System.Data.DataColumn("windNewWindows", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwindNewWindows)
            Me.columnwindExteriorDoors = New Global.System.Data.DataColumn("windExteriorDoors", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwindExteriorDoors)
            Me.columnwindGarageDoors = New Global.System.Data.DataColumn("windGarageDoors", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwindGarageDoors)
            Me.columnTotalFoundationFraming = New Global.System.Data.DataColumn("TotalFoundationFraming", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFoundationFraming)
            Me.columnroofRoofMaterial = New Global.System.Data.DataColumn("roofRoofMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroofRoofMaterial)
            Me.columnroofRoofLabor = New Global.System.Data.DataColumn("roofRoofLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroofRoofLabor)
            Me.columnroofRemoveOldRoofing = New Global.System.Data.DataColumn("roofRemoveOldRoofing", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroofRemoveOldRoofing)
            Me.columnroofRoofDeckRepairs = New Global.System.Data.DataColumn("roofRoofDeckRepairs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroofRoofDeckRepairs)
            Me.columnGutterRemove = New Global.System.Data.DataColumn("GutterRemove", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGutterRemove)
            Me.columnGutterNew = New Global.System.Data.DataColumn("GutterNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGutterNew)
            Me.columnsideSidingMaterial = New Global.System.Data.DataColumn("sideSidingMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsideSidingMaterial)
            Me.columnsideSidingLabor = New Global.System.Data.DataColumn("sideSidingLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsideSidingLabor)
            Me.columnsideRemoveOld = New Global.System.Data.DataColumn("sideRemoveOld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsideRemoveOld)
            Me.columnsideRepairsToWalls = New Global.System.Data.DataColumn("sideRepairsToWalls", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsideRepairsToWalls)
            Me.columnsideUnderInsulation = New Global.System.Data.DataColumn("sideUnderInsulation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsideUnderInsulation)
            Me.columnTotalRoofSiding = New Global.System.Data.DataColumn("TotalRoofSiding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRoofSiding)
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, true))
            Me.columnCustomerName.AllowDBNull = false
            Me.columnCustomerName.MaxLength = 50
            Me.columnCustomerJob.AllowDBNull = false
            Me.columnCustomerJob.MaxLength = 50
            Me.columndElectrical.AllowDBNull = false
            Me.columndRemoveEleService.AllowDBNull = false
            Me.columndRemoveGas.AllowDBNull = false
            Me.columndPlumbing.AllowDBNull = false
            Me.columndCab.AllowDBNull = false
            Me.columndFlooring.AllowDBNull = false
            Me.columndMiscLabor.AllowDBNull = false
            Me.columndCeramic.AllowDBNull = false
            Me.columndSheetrock.AllowDBNull = false
            Me.columndFraming.AllowDBNull = false
            Me.columndFoundation.AllowDBNull = false
            Me.columndLandscaping.AllowDBNull = false
            Me.columndAuxBuilding.AllowDBNull = false
            Me.columndDumpster.AllowDBNull = false
            Me.columndTFCallFirst.AllowDBNull = false
            Me.columndTFRoadOpen.AllowDBNull = false
            Me.columndTFPhoneDisconnect.AllowDBNull = false
            Me.columndTFEleDisconnect.AllowDBNull = false
            Me.columndTFWaterTurnOff.AllowDBNull = false
            Me.columndTFLocateSeptic.AllowDBNull = false
            Me.columndTFBuildingPermit.AllowDBNull = false
            Me.columndTFLocatePropLine.AllowDBNull = false
            Me.columndTFLocateWetLands.AllowDBNull = false
            Me.columndTotalDemoCost.AllowDBNull = false
            Me.columneTreeRemoval.AllowDBNull = false
            Me.columneExcavation.AllowDBNull = false
            Me.columneSlabFill.AllowDBNull = false
            Me.columneBackFill.AllowDBNull = false
            Me.columneFootingDrain.AllowDBNull = false
            Me.columneWaterProof.AllowDBNull = false
            Me.columneSonoTubes.AllowDBNull = false
            Me.columneRemoveOilTank.AllowDBNull = false
            Me.columneEleServiceTrench.AllowDBNull = false
            Me.columneWaterServiceTrench.AllowDBNull = false
            Me.columneGasServiceTrench.AllowDBNull = false
            Me.columneExpandSeptic.AllowDBNull = false
            Me.columneDriveReplace.AllowDBNull = false
            Me.columneWaterMainReplace.AllowDBNull = false
            Me.columneSepticReplace.AllowDBNull = false
            Me.columnlRepairs.AllowDBNull = false
            Me.columnlPlantings.AllowDBNull = false
            Me.columnlPavers.AllowDBNull = false
            Me.columnlRetWalls.AllowDBNull = false
            Me.columnlFeatures.AllowDBNull = false
            Me.columnlTotalExcLandCost.AllowDBNull = false
            Me.columnfrExistFooting.AllowDBNull = false
            Me.columnfrExistingWalls.AllowDBNull = false
            Me.columnfrExistingSlab.AllowDBNull = false
            Me.columnfrCapExistSlab.AllowDBNull = false
            Me.columnfrWaterProofExisting.AllowDBNull = false
            Me.columnfrSumpPump.AllowDBNull = false
            Me.columnfrCutNewOpenings.AllowDBNull = false
            Me.columnfrExistStoop.AllowDBNull = false
            Me.columnnfFootings.AllowDBNull = false
            Me.columnnfWalls.AllowDBNull = false
            Me.columnnfSlab.AllowDBNull = false
            Me.columnnfStoop.AllowDBNull = false
            Me.columnnfSonoTubes.AllowDBNull = false
            Me.columnnfToothIn.AllowDBNull = false
            Me.columnframFramingLabor.AllowDBNull = false
            Me.columnframLumber.AllowDBNull = false
            Me.columnframTrusses.AllowDBNull = false
            Me.columnframSteelBeam.AllowDBNull = false
            Me.columnframMiscLumber.AllowDBNull = false
            Me.columnframDeckLabor.AllowDBNull = false
            Me.columnframDeckMaterial.AllowDBNull = false
            Me.columnframInteriorStairs.AllowDBNull = false
            Me.columnwindReplaceWindows.AllowDBNull = false
            Me.columnwindNewWindows.AllowDBNull = false
            Me.columnwindExteriorDoors.AllowDBNull = false
            Me.columnwindGarageDoors.AllowDBNull = false
            Me.columnTotalFoundationFraming.AllowDBNull = false
            Me.columnroofRoofMaterial.AllowDBNull = false
            Me.columnroofRoofLabor.AllowDBNull = false
            Me.columnroofRemoveOldRoofing.AllowDBNull = false
            Me.columnroofRoofDeckRepairs.AllowDBNull = false
            Me.columnGutterRemove.AllowDBNull = false
            Me.columnGutterNew.AllowDBNull = false
            Me.columnsideSidingMaterial.AllowDBNull = false
            Me.columnsideSidingLabor.AllowDBNull = false
            Me.columnsideRemoveOld.AllowDBNull = false
            Me.columnsideRepairsToWalls.AllowDBNull = false
            Me.columnsideUnderInsulation.AllowDBNull = false
            Me.columnTotalRoofSiding.AllowDBNull = false
            Me.columnIdNumber.AutoIncrement = true
            Me.columnIdNumber.AutoIncrementSeed = -1
            Me.columnIdNumber.AutoIncrementStep = -1
            Me.columnIdNumber.AllowDBNull = false
            Me.columnIdNumber.ReadOnly = true
            Me.columnIdNumber.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewHardCostRow() As HardCostRow
            Return CType(Me.NewRow,HardCostRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HardCostRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HardCostRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HardCostRowChangedEvent) Is Nothing) Then
                RaiseEvent HardCostRowChanged(Me, New HardCostRowChangeEvent(CType(e.Row,HardCostRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HardCostRowChangingEvent) Is Nothing) Then
                RaiseEvent HardCostRowChanging(Me, New HardCostRowChangeEvent(CType(e.Row,HardCostRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HardCostRowDeletedEvent) Is Nothing) Then
                RaiseEvent HardCostRowDeleted(Me, New HardCostRowChangeEvent(CType(e.Row,HardCostRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HardCostRowDeletingEvent) Is Nothing) Then
                RaiseEvent HardCostRowDeleting(Me, New HardCostRowChangeEvent(CType(e.Row,HardCostRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveHardCostRow(ByVal row As HardCostRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HardCostDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CustInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustInfoRow)
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerJob As Global.System.Data.DataColumn
        
        Private columnRecordDate As Global.System.Data.DataColumn
        
        Private columnPurchasePrice As Global.System.Data.DataColumn
        
        Private columnSalesPrice As Global.System.Data.DataColumn
        
        Private columnTotalSoftCost As Global.System.Data.DataColumn
        
        Private columnTotalHardCost As Global.System.Data.DataColumn
        
        Private columnTotalCost As Global.System.Data.DataColumn
        
        Private columnNetProfit As Global.System.Data.DataColumn
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CustInfoRowChanging As CustInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CustInfoRowChanged As CustInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CustInfoRowDeleting As CustInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CustInfoRowDeleted As CustInfoRowChangeEventHandler
        
    End Class
    
End Class
