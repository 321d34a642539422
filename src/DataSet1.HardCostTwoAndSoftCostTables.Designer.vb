Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class HardCostTwoDataTable
        Inherits Global.System.Data.TypedTableBase(Of HardCostTwoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerJob = New Global.System.Data.DataColumn("CustomerJob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerJob)
            Me.columnpWaterMeterReplace = New Global.System.Data.DataColumn("pWaterMeterReplace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpWaterMeterReplace)
            Me.columnpFixtures = New Global.System.Data.DataColumn("pFixtures", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpFixtures)
            Me.columnpWellPump = New Global.System.Data.DataColumn("pWellPump", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpWellPump)
            Me.columnpWellTank = New Global.System.Data.DataColumn("pWellTank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpWellTank)
            Me.columnpReplaceFrozenPipes = New Global.System.Data.DataColumn("pReplaceFrozenPipes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpReplaceFrozenPipes)
            Me.columnpReplaceDamagedWaste = New Global.System.Data.DataColumn("pReplaceDamagedWaste", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpReplaceDamagedWaste)
            Me.columnpReplaceGas = New Global.System.Data.DataColumn("pReplaceGas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpReplaceGas)
            Me.columnacRoughDuct = New Global.System.Data.DataColumn("acRoughDuct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacRoughDuct)
            Me.columnacCompleteAC = New Global.System.Data.DataColumn("acCompleteAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacCompleteAC)
            Me.columnacChaseWork = New Global.System.Data.DataColumn("acChaseWork", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacChaseWork)
            Me.columnheatFurnaceReplace = New Global.System.Data.DataColumn("heatFurnaceReplace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheatFurnaceReplace)
            Me.columnheatBaseBoardReplace = New Global.System.Data.DataColumn("heatBaseBoardReplace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheatBaseBoardReplace)
            Me.columnheatNewPexLines = New Global.System.Data.DataColumn("heatNewPexLines", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheatNewPexLines)
            Me.columnheatChimneyLiner = New Global.System.Data.DataColumn("heatChimneyLiner", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheatChimneyLiner)
            Me.columnheatChimneyReplace = New Global.System.Data.DataColumn("heatChimneyReplace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheatChimneyReplace)
            Me.columneleReplaceEleService = New Global.System.Data.DataColumn("eleReplaceEleService", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneleReplaceEleService)
            Me.columneleReplaceElePnl = New Global.System.Data.DataColumn("eleReplaceElePnl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneleReplaceElePnl)
            Me.columneleNewWiring = New Global.System.Data.DataColumn("eleNewWiring", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneleNewWiring)
            Me.columneleEleFloorHeat = New Global.System.Data.DataColumn("eleEleFloorHeat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneleEleFloorHeat)
            Me.columnTotalMechanicals = New Global.System.Data.DataColumn("TotalMechanicals", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMechanicals)
            Me.columniInsulationLabor = New Global.System.Data.DataColumn("iInsulationLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniInsulationLabor)
            Me.columniInsulationMaterial = New Global.System.Data.DataColumn("iInsulationMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniInsulationMaterial)
            Me.columniFoam = New Global.System.Data.DataColumn("iFoam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniFoam)
            Me.columniFireCaulk = New Global.System.Data.DataColumn("iFireCaulk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniFireCaulk)
            Me.columniSheetrockLabor = New Global.System.Data.DataColumn("iSheetrockLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniSheetrockLabor)
            Me.columniSheetrockMaterial = New Global.System.Data.DataColumn("iSheetrockMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniSheetrockMaterial)
            Me.columnTapeNspackle = New Global.System.Data.DataColumn("TapeNspackle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTapeNspackle)
            Me.columnTotalInsulationSheetrock = New Global.System.Data.DataColumn("TotalInsulationSheetrock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalInsulationSheetrock)
            Me.columntrimTrimMaterial = New Global.System.Data.DataColumn("trimTrimMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrimTrimMaterial)
            Me.columntrimTrimDoorMaterial = New Global.System.Data.DataColumn("trimTrimDoorMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrimTrimDoorMaterial)
            Me.columntrimWindowExtersions = New Global.System.Data.DataColumn("trimWindowExtersions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrimWindowExtersions)
            Me.columntrimTrimLabor = New Global.System.Data.DataColumn("trimTrimLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrimTrimLabor)
            Me.columntrimRailing = New Global.System.Data.DataColumn("trimRailing", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrimRailing)
            Me.columnpaintPaintMaterial = New Global.System.Data.DataColumn("paintPaintMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaintPaintMaterial)
            Me.columnpaintPaintLabor = New Global.System.Data.DataColumn("paintPaintLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaintPaintLabor)
            Me.columnpaintCaulkingMaterial = New Global.System.Data.DataColumn("paintCaulkingMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaintCaulkingMaterial)
            Me.columnpaintExteriorMaterial = New Global.System.Data.DataColumn("paintExteriorMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaintExteriorMaterial)
            Me.columnpaintExterialLabor = New Global.System.Data.DataColumn("paintExterialLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaintExterialLabor)
            Me.columncabKitCabMaterial = New Global.System.Data.DataColumn("cabKitCabMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncabKitCabMaterial)
            Me.columncabKitchenTopMaterial = New Global.System.Data.DataColumn("cabKitchenTopMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncabKitchenTopMaterial)
            Me.columncabBathCabMaterial = New Global.System.Data.DataColumn("cabBathCabMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncabBathCabMaterial)
            Me.columncabBathTopMaterial = New Global.System.Data.DataColumn("cabBathTopMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncabBathTopMaterial)
            Me.columncabMedCab = New Global.System.Data.DataColumn("cabMedCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncabMedCab)
            Me.columncabCabinetInstallLabor = New Global.System.Data.DataColumn("cabCabinetInstallLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncabCabinetInstallLabor)
            Me.columnTotalTrimCabCost = New Global.System.Data.DataColumn("TotalTrimCabCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTrimCabCost)
            Me.columnCarpeting = New Global.System.Data.DataColumn("Carpeting", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarpeting)
            Me.columnVinylFlooring = New Global.System.Data.DataColumn("VinylFlooring", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVinylFlooring)
            Me.columnOakRefinish = New Global.System.Data.DataColumn("OakRefinish", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOakRefinish)
            Me.columnOakInstalansFinishNew = New Global.System.Data.DataColumn("OakInstalansFinishNew", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOakInstalansFinishNew)
            Me.columnCeramicTileMaterial = New Global.System.Data.DataColumn("CeramicTileMaterial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCeramicTileMaterial)
            Me.columnCeramicTileLabor = New Global.System.Data.DataColumn("CeramicTileLabor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCeramicTileLabor)
            Me.columnTotalCarpetOak = New Global.System.Data.DataColumn("TotalCarpetOak", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCarpetOak)
            Me.columnappRange = New Global.System.Data.DataColumn("appRange", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappRange)
            Me.columnappHood = New Global.System.Data.DataColumn("appHood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappHood)
            Me.columnappDishWasher = New Global.System.Data.DataColumn("appDishWasher", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappDishWasher)
            Me.columnappRefridgerator = New Global.System.Data.DataColumn("appRefridgerator", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappRefridgerator)
            Me.columnappWasher = New Global.System.Data.DataColumn("appWasher", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappWasher)
            Me.columnappDrier = New Global.System.Data.DataColumn("appDrier", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappDrier)
            Me.columnClosetSystems = New Global.System.Data.DataColumn("ClosetSystems", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosetSystems)
            Me.columnswMechanicFinalizeWork = New Global.System.Data.DataColumn("swMechanicFinalizeWork", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnswMechanicFinalizeWork)
            Me.columnswWaranteeWork = New Global.System.Data.DataColumn("swWaranteeWork", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnswWaranteeWork)
            Me.columnswServiceMaterials = New Global.System.Data.DataColumn("swServiceMaterials", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnswServiceMaterials)
            Me.columnFinalCleanup = New Global.System.Data.DataColumn("FinalCleanup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalCleanup)
            Me.columnTotalApplianceService = New Global.System.Data.DataColumn("TotalApplianceService", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalApplianceService)
            Me.columnheatFurnaceRepair = New Global.System.Data.DataColumn("heatFurnaceRepair", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheatFurnaceRepair)
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, true))
            Me.columnCustomerName.AllowDBNull = false
            Me.columnCustomerName.MaxLength = 50
            Me.columnCustomerJob.AllowDBNull = false
            Me.columnCustomerJob.MaxLength = 50
            Me.columnpWaterMeterReplace.AllowDBNull = false
            Me.columnpFixtures.AllowDBNull = false
            Me.columnpWellPump.AllowDBNull = false
            Me.columnpWellTank.AllowDBNull = false
            Me.columnpReplaceFrozenPipes.AllowDBNull = false
            Me.columnpReplaceDamagedWaste.AllowDBNull = false
            Me.columnpReplaceGas.AllowDBNull = false
            Me.columnacRoughDuct.AllowDBNull = false
            Me.columnacCompleteAC.AllowDBNull = false
            Me.columnacChaseWork.AllowDBNull = false
            Me.columnheatFurnaceReplace.AllowDBNull = false
            Me.columnheatBaseBoardReplace.AllowDBNull = false
            Me.columnheatNewPexLines.AllowDBNull = false
            Me.columnheatChimneyLiner.AllowDBNull = false
            Me.columnheatChimneyReplace.AllowDBNull = false
            Me.columneleReplaceEleService.AllowDBNull = false
            Me.columneleReplaceElePnl.AllowDBNull = false
            Me.columneleNewWiring.AllowDBNull = false
            Me.columneleEleFloorHeat.AllowDBNull = false
            Me.columnTotalMechanicals.AllowDBNull = false
            Me.columniInsulationLabor.AllowDBNull = false
            Me.columniInsulationMaterial.AllowDBNull = false
            Me.columniFoam.AllowDBNull = false
            Me.columniFireCaulk.AllowDBNull = false
            Me.columniSheetrockLabor.AllowDBNull = false
            Me.columniSheetrockMaterial.AllowDBNull = false
            Me.columnTapeNspackle.AllowDBNull = false
            Me.columnTotalInsulationSheetrock.AllowDBNull = false
            Me.columntrimTrimMaterial.AllowDBNull = false
            Me.columntrimTrimDoorMaterial.AllowDBNull = false
            Me.columntrimWindowExtersions.AllowDBNull = false
            Me.columntrimTrimLabor.AllowDBNull = false
            Me.columntrimRailing.AllowDBNull = false
            Me.columnpaintPaintMaterial.AllowDBNull = false
            Me.columnpaintPaintLabor.AllowDBNull = false
            Me.columnpaintCaulkingMaterial.AllowDBNull = false
            Me.columnpaintExteriorMaterial.AllowDBNull = false
            Me.columnpaintExterialLabor.AllowDBNull = false
            Me.columncabKitCabMaterial.AllowDBNull = false
            Me.columncabKitchenTopMaterial.AllowDBNull = false
            Me.columncabBathCabMaterial.AllowDBNull = false
            Me.columncabBathTopMaterial.AllowDBNull = false
            Me.columncabMedCab.AllowDBNull = false
            Me.columncabCabinetInstallLabor.AllowDBNull = false
            Me.columnTotalTrimCabCost.AllowDBNull = false
            Me.columnCarpeting.AllowDBNull = false
            Me.columnVinylFlooring.AllowDBNull = false
            Me.columnOakRefinish.AllowDBNull = false
            Me.columnOakInstalansFinishNew.AllowDBNull = false
            Me.columnCeramicTileMaterial.AllowDBNull = false
            Me.columnCeramicTileLabor.AllowDBNull = false
            Me.columnTotalCarpetOak.AllowDBNull = false
            Me.columnappRange.AllowDBNull = false
            Me.columnappHood.AllowDBNull = false
            Me.columnappDishWasher.AllowDBNull = false
            Me.columnappRefridgerator.AllowDBNull = false
            Me.columnappWasher.AllowDBNull = false
            Me.columnappDrier.AllowDBNull = false
            Me.columnClosetSystems.AllowDBNull = false
            Me.columnswMechanicFinalizeWork.AllowDBNull = false
            Me.columnswWaranteeWork.AllowDBNull = false
            Me.columnswServiceMaterials.AllowDBNull = false
            Me.columnFinalCleanup.AllowDBNull = false
            Me.columnTotalApplianceService.AllowDBNull = false
            Me.columnheatFurnaceRepair.AllowDBNull = false
            Me.columnIdNumber.AutoIncrement = true
            Me.columnIdNumber.AllowDBNull = false
            Me.columnIdNumber.ReadOnly = true
            Me.columnIdNumber.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewHardCostTwoRow() As HardCostTwoRow
            Return CType(Me.NewRow,HardCostTwoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HardCostTwoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HardCostTwoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent HardCostTwoRowChanged(Me, New HardCostTwoRowChangeEvent(CType(e.Row,HardCostTwoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent HardCostTwoRowChanging(Me, New HardCostTwoRowChangeEvent(CType(e.Row,HardCostTwoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent HardCostTwoRowDeleted(Me, New HardCostTwoRowChangeEvent(CType(e.Row,HardCostTwoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent HardCostTwoRowDeleting(Me, New HardCostTwoRowChangeEvent(CType(e.Row,HardCostTwoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveHardCostTwoRow(ByVal row As HardCostTwoRow)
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
            attribute2.FixedValue = "HardCostTwoDataTable"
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
    Partial Public Class SoftCostTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of SoftCostTblRow)
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerJob As Global.System.Data.DataColumn
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        Private columnLegalPurchase As Global.System.Data.DataColumn
        
        Private columnTitleIns As Global.System.Data.DataColumn
        
        Private columnBuildersIns As Global.System.Data.DataColumn
        
        Private columnTransferTaxBuy As Global.System.Data.DataColumn
        
        Private columnRecordingFee As Global.System.Data.DataColumn
        
        Private columnArchFee As Global.System.Data.DataColumn
        
        Private columnBuildingPermits As Global.System.Data.DataColumn
        
        Private columnEngineeringFees As Global.System.Data.DataColumn
        
        Private columnSurveyingFees As Global.System.Data.DataColumn
        
        Private columnHomeInspection As Global.System.Data.DataColumn
        
        Private columnLoanOrigin As Global.System.Data.DataColumn
        
        Private columnBankLegalFee As Global.System.Data.DataColumn
        
        Private columnMortgageTax As Global.System.Data.DataColumn
        
        Private columnProjectTotalInterest As Global.System.Data.DataColumn
        
        Private columnAppraisalFee As Global.System.Data.DataColumn
        
        Private columnLiabilityIns As Global.System.Data.DataColumn
        
        Private columnRealtorFee As Global.System.Data.DataColumn
        
        Private columnLegalFeeSell As Global.System.Data.DataColumn
        
        Private columnTransferTaxSell As Global.System.Data.DataColumn
        
        Private columnStagingCost As Global.System.Data.DataColumn
        
        Private columnConcessions As Global.System.Data.DataColumn
        
        Private columnWorkersComp As Global.System.Data.DataColumn
        
        Private columnUtilities As Global.System.Data.DataColumn
        
        Private columnPropTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SoftCostTbl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerJob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LegalPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegalPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TitleInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuildersInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildersIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransferTaxBuyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferTaxBuy
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SoftCostTblRowChanging As SoftCostTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SoftCostTblRowChanged As SoftCostTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SoftCostTblRowDeleting As SoftCostTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SoftCostTblRowDeleted As SoftCostTblRowChangeEventHandler
        
    End Class
    
End Class
