Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HardCostDataTable
        Inherits Global.System.Data.TypedTableBase(Of HardCostRow)
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerJob As Global.System.Data.DataColumn
        
        Private columndElectrical As Global.System.Data.DataColumn
        
        Private columndRemoveEleService As Global.System.Data.DataColumn
        
        Private columndRemoveGas As Global.System.Data.DataColumn
        
        Private columndPlumbing As Global.System.Data.DataColumn
        
        Private columndCab As Global.System.Data.DataColumn
        
        Private columndFlooring As Global.System.Data.DataColumn
        
        Private columndMiscLabor As Global.System.Data.DataColumn
        
        Private columndCeramic As Global.System.Data.DataColumn
        
        Private columndSheetrock As Global.System.Data.DataColumn
        
        Private columndFraming As Global.System.Data.DataColumn
        
        Private columndFoundation As Global.System.Data.DataColumn
        
        Private columndLandscaping As Global.System.Data.DataColumn
        
        Private columndAuxBuilding As Global.System.Data.DataColumn
        
        Private columndDumpster As Global.System.Data.DataColumn
        
        Private columndTFCallFirst As Global.System.Data.DataColumn
        
        Private columndTFRoadOpen As Global.System.Data.DataColumn
        
        Private columndTFPhoneDisconnect As Global.System.Data.DataColumn
        
        Private columndTFEleDisconnect As Global.System.Data.DataColumn
        
        Private columndTFWaterTurnOff As Global.System.Data.DataColumn
        
        Private columndTFLocateSeptic As Global.System.Data.DataColumn
        
        Private columndTFBuildingPermit As Global.System.Data.DataColumn
        
        Private columndTFLocatePropLine As Global.System.Data.DataColumn
        
        Private columndTFLocateWetLands As Global.System.Data.DataColumn
        
        Private columndTotalDemoCost As Global.System.Data.DataColumn
        
        Private columneTreeRemoval As Global.System.Data.DataColumn
        
        Private columneExcavation As Global.System.Data.DataColumn
        
        Private columneSlabFill As Global.System.Data.DataColumn
        
        Private columneBackFill As Global.System.Data.DataColumn
        
        Private columneFootingDrain As Global.System.Data.DataColumn
        
        Private columneWaterProof As Global.System.Data.DataColumn
        
        Private columneSonoTubes As Global.System.Data.DataColumn
        
        Private columneRemoveOilTank As Global.System.Data.DataColumn
        
        Private columneEleServiceTrench As Global.System.Data.DataColumn
        
        Private columneWaterServiceTrench As Global.System.Data.DataColumn
        
        Private columneGasServiceTrench As Global.System.Data.DataColumn
        
        Private columneExpandSeptic As Global.System.Data.DataColumn
        
        Private columneDriveReplace As Global.System.Data.DataColumn
        
        Private columneWaterMainReplace As Global.System.Data.DataColumn
        
        Private columneSepticReplace As Global.System.Data.DataColumn
        
        Private columnlRepairs As Global.System.Data.DataColumn
        
        Private columnlPlantings As Global.System.Data.DataColumn
        
        Private columnlPavers As Global.System.Data.DataColumn
        
        Private columnlRetWalls As Global.System.Data.DataColumn
        
        Private columnlFeatures As Global.System.Data.DataColumn
        
        Private columnlTotalExcLandCost As Global.System.Data.DataColumn
        
        Private columnfrExistFooting As Global.System.Data.DataColumn
        
        Private columnfrExistingWalls As Global.System.Data.DataColumn
        
        Private columnfrExistingSlab As Global.System.Data.DataColumn
        
        Private columnfrCapExistSlab As Global.System.Data.DataColumn
        
        Private columnfrWaterProofExisting As Global.System.Data.DataColumn
        
        Private columnfrSumpPump As Global.System.Data.DataColumn
        
        Private columnfrCutNewOpenings As Global.System.Data.DataColumn
        
        Private columnfrExistStoop As Global.System.Data.DataColumn
        
        Private columnnfFootings As Global.System.Data.DataColumn
        
        Private columnnfWalls As Global.System.Data.DataColumn
        
        Private columnnfSlab As Global.System.Data.DataColumn
        
        Private columnnfStoop As Global.System.Data.DataColumn
        
        Private columnnfSonoTubes As Global.System.Data.DataColumn
        
        Private columnnfToothIn As Global.System.Data.DataColumn
        
        Private columnframFramingLabor As Global.System.Data.DataColumn
        
        Private columnframLumber As Global.System.Data.DataColumn
        
        Private columnframTrusses As Global.System.Data.DataColumn
        
        Private columnframSteelBeam As Global.System.Data.DataColumn
        
        Private columnframMiscLumber As Global.System.Data.DataColumn
        
        Private columnframDeckLabor As Global.System.Data.DataColumn
        
        Private columnframDeckMaterial As Global.System.Data.DataColumn
        
        Private columnframInteriorStairs As Global.System.Data.DataColumn
        
        Private columnwindReplaceWindows As Global.System.Data.DataColumn
        
        Private columnwindNewWindows As Global.System.Data.DataColumn
        
        Private columnwindExteriorDoors As Global.System.Data.DataColumn
        
        Private columnwindGarageDoors As Global.System.Data.DataColumn
        
        Private columnTotalFoundationFraming As Global.System.Data.DataColumn
        
        Private columnroofRoofMaterial As Global.System.Data.DataColumn
        
        Private columnroofRoofLabor As Global.System.Data.DataColumn
        
        Private columnroofRemoveOldRoofing As Global.System.Data.DataColumn
        
        Private columnroofRoofDeckRepairs As Global.System.Data.DataColumn
        
        Private columnGutterRemove As Global.System.Data.DataColumn
        
        Private columnGutterNew As Global.System.Data.DataColumn
        
        Private columnsideSidingMaterial As Global.System.Data.DataColumn
        
        Private columnsideSidingLabor As Global.System.Data.DataColumn
        
        Private columnsideRemoveOld As Global.System.Data.DataColumn
        
        Private columnsideRepairsToWalls As Global.System.Data.DataColumn
        
        Private columnsideUnderInsulation As Global.System.Data.DataColumn
        
        Private columnTotalRoofSiding As Global.System.Data.DataColumn
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sideSidingMaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsideSidingMaterial
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sideSidingLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsideSidingLabor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sideRemoveOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsideRemoveOld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sideRepairsToWallsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsideRepairsToWalls
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sideUnderInsulationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsideUnderInsulation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalRoofSidingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRoofSiding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNumber
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As HardCostRow
            Get
                Return CType(Me.Rows(index),HardCostRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HardCostRowChanging As HardCostRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HardCostRowChanged As HardCostRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HardCostRowDeleting As HardCostRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HardCostRowDeleted As HardCostRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddHardCostRow(ByVal row As HardCostRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddHardCostRow( _
                    ByVal CustomerName As String,  _
                    ByVal CustomerJob As String,  _
                    ByVal dElectrical As Decimal,  _
                    ByVal dRemoveEleService As Decimal,  _
                    ByVal dRemoveGas As Decimal,  _
                    ByVal dPlumbing As Decimal,  _
                    ByVal dCab As Decimal,  _
                    ByVal dFlooring As Decimal,  _
                    ByVal dMiscLabor As Decimal,  _
                    ByVal dCeramic As Decimal,  _
                    ByVal dSheetrock As Decimal,  _
                    ByVal dFraming As Decimal,  _
                    ByVal dFoundation As Decimal,  _
                    ByVal dLandscaping As Decimal,  _
                    ByVal dAuxBuilding As Decimal,  _
                    ByVal dDumpster As Decimal,  _
                    ByVal dTFCallFirst As Boolean,  _
                    ByVal dTFRoadOpen As Boolean,  _
                    ByVal dTFPhoneDisconnect As Boolean,  _
                    ByVal dTFEleDisconnect As Boolean,  _
                    ByVal dTFWaterTurnOff As Boolean,  _
                    ByVal dTFLocateSeptic As Boolean,  _
                    ByVal dTFBuildingPermit As Boolean,  _
                    ByVal dTFLocatePropLine As Boolean,  _
                    ByVal dTFLocateWetLands As Boolean,  _
                    ByVal dTotalDemoCost As Decimal,  _
                    ByVal eTreeRemoval As Decimal,  _
                    ByVal eExcavation As Decimal,  _
                    ByVal eSlabFill As Decimal,  _
                    ByVal eBackFill As Decimal,  _
                    ByVal eFootingDrain As Decimal,  _
                    ByVal eWaterProof As Decimal,  _
                    ByVal eSonoTubes As Decimal,  _
                    ByVal eRemoveOilTank As Decimal,  _
                    ByVal eEleServiceTrench As Decimal,  _
                    ByVal eWaterServiceTrench As Decimal,  _
                    ByVal eGasServiceTrench As Decimal,  _
                    ByVal eExpandSeptic As Decimal,  _
                    ByVal eDriveReplace As Decimal,  _
                    ByVal eWaterMainReplace As Decimal,  _
                    ByVal eSepticReplace As Decimal,  _
                    ByVal lRepairs As Decimal,  _
                    ByVal lPlantings As Decimal,  _
                    ByVal lPavers As Decimal,  _
                    ByVal lRetWalls As Decimal,  _
                    ByVal lFeatures As Decimal,  _
                    ByVal lTotalExcLandCost As Decimal,  _
                    ByVal frExistFooting As Decimal,  _
                    ByVal frExistingWalls As Decimal,  _
                    ByVal frExistingSlab As Decimal,  _
                    ByVal frCapExistSlab As Decimal,  _
                    ByVal frWaterProofExisting As Decimal,  _
                    ByVal frSumpPump As Decimal,  _
                    ByVal frCutNewOpenings As Decimal,  _
                    ByVal frExistStoop As Decimal,  _
                    ByVal nfFootings As Decimal,  _
                    ByVal nfWalls As Decimal,  _
                    ByVal nfSlab As Decimal,  _
                    ByVal nfStoop As Decimal,  _
                    ByVal nfSonoTubes As Decimal,  _
                    ByVal nfToothIn As Decimal,  _
                    ByVal framFramingLabor As Decimal,  _
                    ByVal framLumber As Decimal,  _
                    ByVal framTrusses As Decimal,  _
                    ByVal framSteelBeam As Decimal,  _
                    ByVal framMiscLumber As Decimal,  _
                    ByVal framDeckLabor As Decimal,  _
                    ByVal framDeckMaterial As Decimal,  _
                    ByVal framInteriorStairs As Decimal,  _
                    ByVal windReplaceWindows As Decimal,  _
                    ByVal windNewWindows As Decimal,  _
                    ByVal windExteriorDoors As Decimal,  _
                    ByVal windGarageDoors As Decimal,  _
                    ByVal TotalFoundationFraming As Decimal,  _
                    ByVal roofRoofMaterial As Decimal,  _
                    ByVal roofRoofLabor As Decimal,  _
                    ByVal roofRemoveOldRoofing As Decimal,  _
                    ByVal roofRoofDeckRepairs As Decimal,  _
                    ByVal GutterRemove As Decimal,  _
                    ByVal GutterNew As Decimal,  _
                    ByVal sideSidingMaterial As Decimal,  _
                    ByVal sideSidingLabor As Decimal,  _
                    ByVal sideRemoveOld As Decimal,  _
                    ByVal sideRepairsToWalls As Decimal,  _
                    ByVal sideUnderInsulation As Decimal,  _
                    ByVal TotalRoofSiding As Decimal) As HardCostRow
            Dim rowHardCostRow As HardCostRow = CType(Me.NewRow,HardCostRow)
            Dim columnValuesArray() As Object = New Object() {CustomerName, CustomerJob, dElectrical, dRemoveEleService, dRemoveGas, dPlumbing, dCab, dFlooring, dMiscLabor, dCeramic, dSheetrock, dFraming, dFoundation, dLandscaping, dAuxBuilding, dDumpster, dTFCallFirst, dTFRoadOpen, dTFPhoneDisconnect, dTFEleDisconnect, dTFWaterTurnOff, dTFLocateSeptic, dTFBuildingPermit, dTFLocatePropLine, dTFLocateWetLands, dTotalDemoCost, eTreeRemoval, eExcavation, eSlabFill, eBackFill, eFootingDrain, eWaterProof, eSonoTubes, eRemoveOilTank, eEleServiceTrench, eWaterServiceTrench, eGasServiceTrench, eExpandSeptic, eDriveReplace, eWaterMainReplace, eSepticReplace, lRepairs, lPlantings, lPavers, lRetWalls, lFeatures, lTotalExcLandCost, frExistFooting, frExistingWalls, frExistingSlab, frCapExistSlab, frWaterProofExisting, frSumpPump, frCutNewOpenings, frExistStoop, nfFootings, nfWalls, nfSlab, nfStoop, nfSonoTubes, nfToothIn, framFramingLabor, framLumber, framTrusses, framSteelBeam, framMiscLumber, framDeckLabor, framDeckMaterial, framInteriorStairs, windReplaceWindows, windNewWindows, windExteriorDoors, windGarageDoors, TotalFoundationFraming, roofRoofMaterial, roofRoofLabor, roofRemoveOldRoofing, roofRoofDeckRepairs, GutterRemove, GutterNew, sideSidingMaterial, sideSidingLabor, sideRemoveOld, sideRepairsToWalls, sideUnderInsulation, TotalRoofSiding, Nothing}
            rowHardCostRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHardCostRow)
            Return rowHardCostRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdNumber(ByVal IdNumber As Integer) As HardCostRow
            Return CType(Me.Rows.Find(New Object() {IdNumber}),HardCostRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HardCostDataTable = CType(MyBase.Clone,HardCostDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HardCostDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerJob = MyBase.Columns("CustomerJob")
            Me.columndElectrical = MyBase.Columns("dElectrical")
            Me.columndRemoveEleService = MyBase.Columns("dRemoveEleService")
            Me.columndRemoveGas = MyBase.Columns("dRemoveGas")
            Me.columndPlumbing = MyBase.Columns("dPlumbing")
            Me.columndCab = MyBase.Columns("dCab")
            Me.columndFlooring = MyBase.Columns("dFlooring")
            Me.columndMiscLabor = MyBase.Columns("dMiscLabor")
            Me.columndCeramic = MyBase.Columns("dCeramic")
            Me.columndSheetrock = MyBase.Columns("dSheetrock")
            Me.columndFraming = MyBase.Columns("dFraming")
            Me.columndFoundation = MyBase.Columns("dFoundation")
            Me.columndLandscaping = MyBase.Columns("dLandscaping")
            Me.columndAuxBuilding = MyBase.Columns("dAuxBuilding")
            Me.columndDumpster = MyBase.Columns("dDumpster")
            Me.columndTFCallFirst = MyBase.Columns("dTFCallFirst")
            Me.columndTFRoadOpen = MyBase.Columns("dTFRoadOpen")
            Me.columndTFPhoneDisconnect = MyBase.Columns("dTFPhoneDisconnect")
            Me.columndTFEleDisconnect = MyBase.Columns("dTFEleDisconnect")
            Me.columndTFWaterTurnOff = MyBase.Columns("dTFWaterTurnOff")
            Me.columndTFLocateSeptic = MyBase.Columns("dTFLocateSeptic")
            Me.columndTFBuildingPermit = MyBase.Columns("dTFBuildingPermit")
            Me.columndTFLocatePropLine = MyBase.Columns("dTFLocatePropLine")
            Me.columndTFLocateWetLands = MyBase.Columns("dTFLocateWetLands")
            Me.columndTotalDemoCost = MyBase.Columns("dTotalDemoCost")
            Me.columneTreeRemoval = MyBase.Columns("eTreeRemoval")
            Me.columneExcavation = MyBase.Columns("eExcavation")
            Me.columneSlabFill = MyBase.Columns("eSlabFill")
            Me.columneBackFill = MyBase.Columns("eBackFill")
            Me.columneFootingDrain = MyBase.Columns("eFootingDrain")
            Me.columneWaterProof = MyBase.Columns("eWaterProof")
            Me.columneSonoTubes = MyBase.Columns("eSonoTubes")
            Me.columneRemoveOilTank = MyBase.Columns("eRemoveOilTank")
            Me.columneEleServiceTrench = MyBase.Columns("eEleServiceTrench")
            Me.columneWaterServiceTrench = MyBase.Columns("eWaterServiceTrench")
            Me.columneGasServiceTrench = MyBase.Columns("eGasServiceTrench")
            Me.columneExpandSeptic = MyBase.Columns("eExpandSeptic")
            Me.columneDriveReplace = MyBase.Columns("eDriveReplace")
            Me.columneWaterMainReplace = MyBase.Columns("eWaterMainReplace")
            Me.columneSepticReplace = MyBase.Columns("eSepticReplace")
            Me.columnlRepairs = MyBase.Columns("lRepairs")
            Me.columnlPlantings = MyBase.Columns("lPlantings")
            Me.columnlPavers = MyBase.Columns("lPavers")
            Me.columnlRetWalls = MyBase.Columns("lRetWalls")
            Me.columnlFeatures = MyBase.Columns("lFeatures")
            Me.columnlTotalExcLandCost = MyBase.Columns("lTotalExcLandCost")
            Me.columnfrExistFooting = MyBase.Columns("frExistFooting")
            Me.columnfrExistingWalls = MyBase.Columns("frExistingWalls")
            Me.columnfrExistingSlab = MyBase.Columns("frExistingSlab")
            Me.columnfrCapExistSlab = MyBase.Columns("frCapExistSlab")
            Me.columnfrWaterProofExisting = MyBase.Columns("frWaterProofExisting")
            Me.columnfrSumpPump = MyBase.Columns("frSumpPump")
            Me.columnfrCutNewOpenings = MyBase.Columns("frCutNewOpenings")
            Me.columnfrExistStoop = MyBase.Columns("frExistStoop")
            Me.columnnfFootings = MyBase.Columns("nfFootings")
            Me.columnnfWalls = MyBase.Columns("nfWalls")
            Me.columnnfSlab = MyBase.Columns("nfSlab")
            Me.columnnfStoop = MyBase.Columns("nfStoop")
            Me.columnnfSonoTubes = MyBase.Columns("nfSonoTubes")
            Me.columnnfToothIn = MyBase.Columns("nfToothIn")
            Me.columnframFramingLabor = MyBase.Columns("framFramingLabor")
            Me.columnframLumber = MyBase.Columns("framLumber")
            Me.columnframTrusses = MyBase.Columns("framTrusses")
            Me.columnframSteelBeam = MyBase.Columns("framSteelBeam")
            Me.columnframMiscLumber = MyBase.Columns("framMiscLumber")
            Me.columnframDeckLabor = MyBase.Columns("framDeckLabor")
            Me.columnframDeckMaterial = MyBase.Columns("framDeckMaterial")
            Me.columnframInteriorStairs = MyBase.Columns("framInteriorStairs")
            Me.columnwindReplaceWindows = MyBase.Columns("windReplaceWindows")
            Me.columnwindNewWindows = MyBase.Columns("windNewWindows")
            Me.columnwindExteriorDoors = MyBase.Columns("windExteriorDoors")
            Me.columnwindGarageDoors = MyBase.Columns("windGarageDoors")
            Me.columnTotalFoundationFraming = MyBase.Columns("TotalFoundationFraming")
            Me.columnroofRoofMaterial = MyBase.Columns("roofRoofMaterial")
            Me.columnroofRoofLabor = MyBase.Columns("roofRoofLabor")
            Me.columnroofRemoveOldRoofing = MyBase.Columns("roofRemoveOldRoofing")
            Me.columnroofRoofDeckRepairs = MyBase.Columns("roofRoofDeckRepairs")
            Me.columnGutterRemove = MyBase.Columns("GutterRemove")
            Me.columnGutterNew = MyBase.Columns("GutterNew")
            Me.columnsideSidingMaterial = MyBase.Columns("sideSidingMaterial")
            Me.columnsideSidingLabor = MyBase.Columns("sideSidingLabor")
            Me.columnsideRemoveOld = MyBase.Columns("sideRemoveOld")
            Me.columnsideRepairsToWalls = MyBase.Columns("sideRepairsToWalls")
            Me.columnsideUnderInsulation = MyBase.Columns("sideUnderInsulation")
            Me.columnTotalRoofSiding = MyBase.Columns("TotalRoofSiding")
            Me.columnIdNumber = MyBase.Columns("IdNumber")
        End Sub
        
    End Class
    
End Class
