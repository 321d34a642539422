Imports System.Data.SqlServerCe
Partial Public Class Frm3HardCost
    Inherits Form

    ''' <summary>
    ''' Recomputes every section from the current text boxes and hands the grand total to
    ''' MainForm.HardCostTotal. It can be called any number of times, because each section assigns
    ''' its total rather than adding to it.
    ''' </summary>
    Public Sub CalculateHardCost()
        DemoCalc()
        ExcavationCalc()
        FoundationCalc()
        RoofCalc()
        MechanicalsCalc()
        InsulationCalc()
        TrimCalc()
        FloorFinishCalc()
        ServiceCalc()
        ' The sum reads the section fields filled in by the calls above, so every call must run
        ' before this line. Moving the line up would pass on totals from the previous run.
        MainForm.HardCostTotal = tDemo + tExcavation + tFoundationFrame + tRoofSiding + tMechanicals + tInsulationSheetrock + _
            tTrimCabs + tFloorFinishes + tServiceMisc

    End Sub

    ''' <summary>
    ''' Demolition section. It reads fourteen boxes, stores the sum in tDemo and shows it as
    ''' currency.
    ''' </summary>
    Private Sub DemoCalc()
        Dim DAuxilaryBuildSingle As Decimal
        Dim DCabsSingle As Decimal
        Dim DCeramicSingle As Decimal
        Dim DDumsterSingle As Decimal
        Dim DEleSingle As Decimal
        Dim DFlooringSingle As Decimal
        Dim DFoundationSingle As Decimal
        Dim DFramingSingle As Decimal
        Dim DLandscapeSingle As Decimal
        Dim DMiscLaborSingle As Decimal
        Dim DPlumbLinesSingle As Decimal

        Dim DRemoveEleSingle As Decimal
        Dim DRemoveGasSingle As Decimal
        Dim DSheetrockSingle As Decimal


        ' Blank or non-numeric text counts as zero instead of raising an error. IsNumeric uses the
        ' current culture, so entries such as "1,200" or "$1,200" are accepted. Negative amounts
        ' also pass and lower the total.
        If Not IsNumeric(TxtDEle.Text) Then DEleSingle = 0 Else DEleSingle = TxtDEle.Text
        If Not IsNumeric(TxtDRemoveEle.Text) Then DRemoveEleSingle = 0 Else DRemoveEleSingle = TxtDRemoveEle.Text
        If Not IsNumeric(TxtDRemoveGas.Text) Then DRemoveGasSingle = 0 Else DRemoveGasSingle = TxtDRemoveGas.Text
        If Not IsNumeric(TxtDPlumbLines.Text) Then DPlumbLinesSingle = 0 Else DPlumbLinesSingle = TxtDPlumbLines.Text
        If Not IsNumeric(TxtDCabs.Text) Then DCabsSingle = 0 Else DCabsSingle = TxtDCabs.Text
        If Not IsNumeric(TxtDFlooring.Text) Then DFlooringSingle = 0 Else DFlooringSingle = TxtDFlooring.Text
        If Not IsNumeric(TxtDCeramic.Text) Then DCeramicSingle = 0 Else DCeramicSingle = TxtDCeramic.Text
        If Not IsNumeric(TxtDSheetrock.Text) Then DSheetrockSingle = 0 Else DSheetrockSingle = TxtDSheetrock.Text
        If Not IsNumeric(TxtDFraming.Text) Then DFramingSingle = 0 Else DFramingSingle = TxtDFraming.Text
        If Not IsNumeric(TxtDFoundation.Text) Then DFoundationSingle = 0 Else DFoundationSingle = TxtDFoundation.Text
        ' TxtDLandscape is a demolition item. It is a separate box from TxtLandscapeRepairs in the
        ' excavation section, so the two amounts add up rather than overlap.
        If Not IsNumeric(TxtDLandscape.Text) Then DLandscapeSingle = 0 Else DLandscapeSingle = TxtDLandscape.Text
        If Not IsNumeric(TxtDAuxilaryBuild.Text) Then DAuxilaryBuildSingle = 0 Else DAuxilaryBuildSingle = TxtDAuxilaryBuild.Text
        If Not IsNumeric(TxtDDumster.Text) Then DDumsterSingle = 0 Else DDumsterSingle = TxtDDumster.Text
        If Not IsNumeric(TxtDMiscLabor.Text) Then DMiscLaborSingle = 0 Else DMiscLaborSingle = TxtDMiscLabor.Text


        tDemo = DEleSingle + DRemoveEleSingle + DRemoveGasSingle + DPlumbLinesSingle + DCabsSingle + DFlooringSingle + DCeramicSingle + _
            DSheetrockSingle + DFramingSingle + DFoundationSingle + DLandscapeSingle + DAuxilaryBuildSingle + DDumsterSingle + DMiscLaborSingle

        ' The "Currency" format follows the current culture. Under en-US, 1500 shows as
        ' "$1,500.00".
        TxtTotalDemo.Text = Format(tDemo, "Currency")

    End Sub

    ''' <summary>
    ''' Excavation and landscaping section. Both groups go into the single tExcavation subtotal.
    ''' </summary>
    Private Sub ExcavationCalc()
        Dim EBackFillSingle As Decimal
        Dim EDriveReplaceSingle As Decimal
        Dim EEleTrenchSingle As Decimal
        Dim EExpandSepticSingle As Decimal
        Dim EExcavationSingle As Decimal
        Dim EEtreeSingle As Decimal
        Dim EFootingDrainSingle As Decimal
        Dim EGasTrenchSingle As Decimal
        Dim ELandscapeSingle As Decimal
        Dim ERemoveOilTankSingle As Decimal
        Dim EReplaceSepticSingle As Decimal
        Dim EReplaceWaterMainSingle As Decimal
        Dim ESlabFillSingle As Decimal
        Dim ESonotubesSingle As Decimal
        Dim EWaterProofSingle As Decimal
        Dim EWaterTrenchSingle As Decimal
        Dim EPlantingsSingle As Decimal
        Dim EPaversSingle As Decimal
        Dim EWallsSingle As Decimal
        Dim EFeaturesSingle As Decimal


        If Not IsNumeric(TxtEtree.Text) Then EEtreeSingle = 0 Else EEtreeSingle = TxtEtree.Text
        If Not IsNumeric(TxtEExcavation.Text) Then EExcavationSingle = 0 Else EExcavationSingle = TxtEExcavation.Text
        If Not IsNumeric(TxtESlabFill.Text) Then ESlabFillSingle = 0 Else ESlabFillSingle = TxtESlabFill.Text
        If Not IsNumeric(TxtEBackFill.Text) Then EBackFillSingle = 0 Else EBackFillSingle = TxtEBackFill.Text
        If Not IsNumeric(TxtEFootingDrain.Text) Then EFootingDrainSingle = 0 Else EFootingDrainSingle = TxtEFootingDrain.Text
        If Not IsNumeric(TxtEWaterProof.Text) Then EWaterProofSingle = 0 Else EWaterProofSingle = TxtEWaterProof.Text
        If Not IsNumeric(TxtESonotubes.Text) Then ESonotubesSingle = 0 Else ESonotubesSingle = TxtESonotubes.Text
        If Not IsNumeric(TxtERemoveOilTank.Text) Then ERemoveOilTankSingle = 0 Else ERemoveOilTankSingle = TxtERemoveOilTank.Text
        If Not IsNumeric(TxtEEleTrench.Text) Then EEleTrenchSingle = 0 Else EEleTrenchSingle = TxtEEleTrench.Text
        If Not IsNumeric(TxtEWaterTrench.Text) Then EWaterTrenchSingle = 0 Else EWaterTrenchSingle = TxtEWaterTrench.Text
        If Not IsNumeric(TxtEGasTrench.Text) Then EGasTrenchSingle = 0 Else EGasTrenchSingle = TxtEGasTrench.Text
        If Not IsNumeric(TxtEExpandSeptic.Text) Then EExpandSepticSingle = 0 Else EExpandSepticSingle = TxtEExpandSeptic.Text
        If Not IsNumeric(TxtEDriveReplace.Text) Then EDriveReplaceSingle = 0 Else EDriveReplaceSingle = TxtEDriveReplace.Text
        If Not IsNumeric(TxtEReplaceWaterMain.Text) Then EReplaceWaterMainSingle = 0 Else EReplaceWaterMainSingle = TxtEReplaceWaterMain.Text
        If Not IsNumeric(TxtEReplaceSeptic.Text) Then EReplaceSepticSingle = 0 Else EReplaceSepticSingle = TxtEReplaceSeptic.Text
        ' The landscaping boxes (TxtLandscapeRepairs and the TxtL fields) have no subtotal of
        ' their own here. They appear only inside the excavation total.
        If Not IsNumeric(TxtLandscapeRepairs.Text) Then ELandscapeSingle = 0 Else ELandscapeSingle = TxtLandscapeRepairs.Text
        If Not IsNumeric(TxtLPlantings.Text) Then EPlantingsSingle = 0 Else EPlantingsSingle = TxtLPlantings.Text
        If Not IsNumeric(TxtLPavers.Text) Then EPaversSingle = 0 Else EPaversSingle = TxtLPavers.Text
        If Not IsNumeric(TxtLWalls.Text) Then EWallsSingle = 0 Else EWallsSingle = TxtLWalls.Text
        If Not IsNumeric(TxtLFeatures.Text) Then EFeaturesSingle = 0 Else EFeaturesSingle = TxtLFeatures.Text

        ' There are twenty terms here. A box added to the form counts toward the total only if it
        ' is parsed above and added to this sum.
        tExcavation = EEtreeSingle + EExcavationSingle + ESlabFillSingle + EBackFillSingle + EFootingDrainSingle + EWaterProofSingle + _
            ESonotubesSingle + ERemoveOilTankSingle + EEleTrenchSingle + EWaterTrenchSingle + EGasTrenchSingle + EExpandSepticSingle + _
            EDriveReplaceSingle + EReplaceWaterMainSingle + EReplaceSepticSingle + ELandscapeSingle + EPlantingsSingle + EPaversSingle + EWallsSingle + _
            EFeaturesSingle


        ' The subtotal shown matches tExcavation exactly. The grand total reuses this field and
        ' does not re-read the text box.
        TxtTotalExcavation.Text = Format(tExcavation, "Currency")

    End Sub

    ''' <summary>
    ''' Foundation and framing section, which also covers decks, stairs, windows and doors. The
    ''' result goes to tFoundationFrame.
    ''' </summary>
    Private Sub FoundationCalc()
        Dim FCapExistSlabSingle As Decimal
        Dim FExistStoopRepairSingle As Decimal

        Dim FrFramingLaborSingle As Decimal
        Dim FrDeckLaborSingle As Decimal
        Dim FrNewFootingSingle As Decimal

        Dim FrFramingMaterialSingle As Decimal
        Dim FrNewWallsSingle As Decimal

        Dim FrNewStoopSingle As Decimal
        Dim FrNewSonotubeSingle As Decimal

        Dim FrNewToothSingle As Decimal
        Dim FrNewWindowsSingle As Decimal

        Dim FrNewSlabSingle As Decimal
        Dim FrGarageDoorsSingle As Decimal

        Dim FDeckMaterialSingle As Decimal
        Dim FReplaceIntStairsSingle As Decimal
        Dim FReplacementWindowsSingle As Decimal
        Dim FExtDoorsSingle As Decimal

        Dim FTrussesSingle As Decimal
        Dim FSteelBeamSingle As Decimal
        Dim FMiscLumberSingle As Decimal

        Dim FCutOpeningSingle As Decimal
        Dim FExistFootingSingle As Decimal
        Dim FExistWallsSingle As Decimal
        Dim FExistWalls2Single As Decimal
        Dim FWaterProofSingle As Decimal
        Dim FSumpPumpSingle As Decimal


        ' Parsing is grouped by existing work, then new foundation work, then framing and lumber,
        ' then openings. Every variable declared above is set here before the sum.
        If Not IsNumeric(TxtFexistFooting.Text) Then FExistFootingSingle = 0 Else FExistFootingSingle = TxtFexistFooting.Text
        If Not IsNumeric(TxtFExistWalls.Text) Then FExistWallsSingle = 0 Else FExistWallsSingle = TxtFExistWalls.Text
        If Not IsNumeric(TxtFexistSlab.Text) Then FExistWalls2Single = 0 Else FExistWalls2Single = TxtFexistSlab.Text
        If Not IsNumeric(TxtFCapExistSlab.Text) Then FCapExistSlabSingle = 0 Else FCapExistSlabSingle = TxtFCapExistSlab.Text
        If Not IsNumeric(TxtFWaterProof.Text) Then FWaterProofSingle = 0 Else FWaterProofSingle = TxtFWaterProof.Text
        If Not IsNumeric(TxtFSumpPump.Text) Then FSumpPumpSingle = 0 Else FSumpPumpSingle = TxtFSumpPump.Text

        If Not IsNumeric(TxtFCutOpening.Text) Then FCutOpeningSingle = 0 Else FCutOpeningSingle = TxtFCutOpening.Text
        If Not IsNumeric(TxtFExistStoopRepair.Text) Then FExistStoopRepairSingle = 0 Else FExistStoopRepairSingle = TxtFExistStoopRepair.Text
        If Not IsNumeric(TxtNewFooting.Text) Then FrNewFootingSingle = 0 Else FrNewFootingSingle = TxtNewFooting.Text
        If Not IsNumeric(TxtNewWalls.Text) Then FrNewWallsSingle = 0 Else FrNewWallsSingle = TxtNewWalls.Text

        If Not IsNumeric(TxtNewSlab.Text) Then FrNewSlabSingle = 0 Else FrNewSlabSingle = TxtNewSlab.Text
        If Not IsNumeric(TxtNewStoop.Text) Then FrNewStoopSingle = 0 Else FrNewStoopSingle = TxtNewStoop.Text
        If Not IsNumeric(TxtNewSonotube.Text) Then FrNewSonotubeSingle = 0 Else FrNewSonotubeSingle = TxtNewSonotube.Text
        If Not IsNumeric(TxtNewTooth.Text) Then FrNewToothSingle = 0 Else FrNewToothSingle = TxtNewTooth.Text
        If Not IsNumeric(TxtFramingLabor.Text) Then FrFramingLaborSingle = 0 Else FrFramingLaborSingle = TxtFramingLabor.Text
        If Not IsNumeric(TxtFramingLumber.Text) Then FrFramingMaterialSingle = 0 Else FrFramingMaterialSingle = TxtFramingLumber.Text
        If Not IsNumeric(TxtTrusses.Text) Then FTrussesSingle = 0 Else FTrussesSingle = TxtTrusses.Text
        If Not IsNumeric(TxtSteelBeam.Text) Then FSteelBeamSingle = 0 Else FSteelBeamSingle = TxtSteelBeam.Text
        If Not IsNumeric(TxtMiscLumber.Text) Then FMiscLumberSingle = 0 Else FMiscLumberSingle = TxtMiscLumber.Text
        If Not IsNumeric(TxtDeckLabor.Text) Then FrDeckLaborSingle = 0 Else FrDeckLaborSingle = TxtDeckLabor.Text

        If Not IsNumeric(TxtDeckLumber.Text) Then FDeckMaterialSingle = 0 Else FDeckMaterialSingle = TxtDeckLumber.Text
        If Not IsNumeric(TxtReplaceIntStairs.Text) Then FReplaceIntStairsSingle = 0 Else FReplaceIntStairsSingle = TxtReplaceIntStairs.Text
        If Not IsNumeric(TxtReplacementWindows.Text) Then FReplacementWindowsSingle = 0 Else FReplacementWindowsSingle = TxtReplacementWindows.Text
        If Not IsNumeric(TxtNewWindows.Text) Then FrNewWindowsSingle = 0 Else FrNewWindowsSingle = TxtNewWindows.Text
        If Not IsNumeric(TxtExtDoors.Text) Then FExtDoorsSingle = 0 Else FExtDoorsSingle = TxtExtDoors.Text
        If Not IsNumeric(TxtGarageDoors.Text) Then FrGarageDoorsSingle = 0 Else FrGarageDoorsSingle = TxtGarageDoors.Text


        ' The sum has twenty-six terms. Leaving one out of this expression drops that input from
        ' the estimate without any error.
        tFoundationFrame = FExistFootingSingle + FExistWallsSingle + FExistWalls2Single + FCapExistSlabSingle + FWaterProofSingle + _
            FSumpPumpSingle + FCutOpeningSingle + FExistStoopRepairSingle + FrNewFootingSingle + FrNewWallsSingle + FrNewSlabSingle + _
            FrNewStoopSingle + FrNewSonotubeSingle + FrNewToothSingle + FrFramingLaborSingle + FrFramingMaterialSingle + FTrussesSingle + _
            FSteelBeamSingle + FMiscLumberSingle + FrDeckLaborSingle + FDeckMaterialSingle + FReplaceIntStairsSingle + FReplacementWindowsSingle + _
            FrNewWindowsSingle + FExtDoorsSingle + FrGarageDoorsSingle

        TxtTotalFoundation.Text = Format(tFoundationFrame, "Currency")

    End Sub

    ''' <summary>
    ''' Roof and siding section. The result goes to tRoofSiding.
    ''' </summary>
    Private Sub RoofCalc()
        Dim RMainRoofMaterialSingle As Decimal
        Dim RMainRoofLaborSingle As Decimal
        Dim RRemoveOldRoofSingle As Decimal
        Dim RRemoveOldGutterSingle As Decimal
        Dim RRoofDeckRepairsSingle As Decimal

        Dim RNewGutterSingle As Decimal
        Dim SSidingMaterialSingle As Decimal
        Dim SSidingLaborSingle As Decimal
        Dim SRemoveOldSidingSingle As Decimal
        Dim SReplaceExistShutters As Decimal

        Dim SUnderInsulationSingle As Decimal


        ' Roof items are parsed first and siding items second. Both groups feed the same total.
        If Not IsNumeric(TxtRoofMaterial.Text) Then RMainRoofMaterialSingle = 0 Else RMainRoofMaterialSingle = TxtRoofMaterial.Text
        If Not IsNumeric(TxtRoofLabor.Text) Then RMainRoofLaborSingle = 0 Else RMainRoofLaborSingle = TxtRoofLabor.Text
        If Not IsNumeric(TxtRemoveOldRoof.Text) Then RRemoveOldRoofSingle = 0 Else RRemoveOldRoofSingle = TxtRemoveOldRoof.Text
        If Not IsNumeric(TxtRemoveOldGutter.Text) Then RRemoveOldGutterSingle = 0 Else RRemoveOldGutterSingle = TxtRemoveOldGutter.Text
        If Not IsNumeric(TxtRoofDeckRepairs.Text) Then RRoofDeckRepairsSingle = 0 Else RRoofDeckRepairsSingle = TxtRoofDeckRepairs.Text
        If Not IsNumeric(TxtNewGutter.Text) Then RNewGutterSingle = 0 Else RNewGutterSingle = TxtNewGutter.Text

        If Not IsNumeric(TxtSidingMaterial.Text) Then SSidingMaterialSingle = 0 Else SSidingMaterialSingle = TxtSidingMaterial.Text
        If Not IsNumeric(TxtSidingLabor.Text) Then SSidingLaborSingle = 0 Else SSidingLaborSingle = TxtSidingLabor.Text
        If Not IsNumeric(TxtRemoveOldSiding.Text) Then SRemoveOldSidingSingle = 0 Else SRemoveOldSidingSingle = TxtRemoveOldSiding.Text
        If Not IsNumeric(TxtReplaceExistShutters.Text) Then SReplaceExistShutters = 0 Else SReplaceExistShutters = TxtReplaceExistShutters.Text
        ' Under-siding insulation is counted here in roof and siding. It is not part of the
        ' insulation and sheetrock section.
        If Not IsNumeric(TxtUnderInsulation.Text) Then SUnderInsulationSingle = 0 Else SUnderInsulationSingle = TxtUnderInsulation.Text

        ' The terms follow the roof and then siding grouping. Their order does not change the sum
        ' in any meaningful way.
        tRoofSiding = RMainRoofMaterialSingle + RMainRoofLaborSingle + RRemoveOldRoofSingle + _
            RRoofDeckRepairsSingle + RRemoveOldGutterSingle + RNewGutterSingle + _
            SSidingMaterialSingle + SSidingLaborSingle + SRemoveOldSidingSingle + _
            SReplaceExistShutters + SUnderInsulationSingle

        ' The displayed value is rounded for display only. tRoofSiding keeps the unrounded amount
        ' that goes into the grand total.
        TxtTotalRoof.Text = Format(tRoofSiding, "Currency")


    End Sub

    ''' <summary>
    ''' Mechanicals section, covering plumbing, well, HVAC, heating, chimney and electrical. The
    ''' result goes to tMechanicals.
    ''' </summary>
    Private Sub MechanicalsCalc()
        Dim AACchaseSingle As Decimal
        Dim AACcompleteSingle As Decimal
        Dim AACroughSingle As Decimal

        Dim BaseBoardReplaceSingle As Decimal
        Dim ChimneyLinerSingle As Decimal
        Dim EleFloorHeatSingle As Decimal
        Dim ElePanelReplaceSingle As Decimal
        Dim EleServiceReplaceSingle As Decimal

        Dim FixturesSingle As Decimal
        Dim FurnaceReplaceSingle As Decimal
        Dim FurnaceRepairSingle As Decimal
        Dim WaterMeterSingle As Decimal
        Dim ReplaceDamagedPipesSingle As Decimal

        Dim ReplaceDamagedWasteSingle As Decimal
        Dim WellPumpSingle As Decimal
        Dim WellTankSingle As Decimal
        Dim ChimneyReplaceSingle As Decimal
        Dim ReplaceGasSingle As Decimal
        Dim NewHeatLinesSingle As Decimal
        Dim ReplaceWiringSingle As Decimal

        If Not IsNumeric(TxtWaterMeter.Text) Then WaterMeterSingle = 0 Else WaterMeterSingle = TxtWaterMeter.Text
        If Not IsNumeric(TxtFixtures.Text) Then FixturesSingle = 0 Else FixturesSingle = TxtFixtures.Text
        If Not IsNumeric(TxtWellPump.Text) Then WellPumpSingle = 0 Else WellPumpSingle = TxtWellPump.Text
        If Not IsNumeric(TxtWellTank.Text) Then WellTankSingle = 0 Else WellTankSingle = TxtWellTank.Text
        If Not IsNumeric(TxtReplaceDamagedPipes.Text) Then ReplaceDamagedPipesSingle = 0 Else ReplaceDamagedPipesSingle = TxtReplaceDamagedPipes.Text
        ' TxtReplaceDamagesWaste is the name of the form control. It feeds
        ' ReplaceDamagedWasteSingle despite the different spelling.
        If Not IsNumeric(TxtReplaceDamagesWaste.Text) Then ReplaceDamagedWasteSingle = 0 Else ReplaceDamagedWasteSingle = TxtReplaceDamagesWaste.Text
        If Not IsNumeric(TxtReplaceGas.Text) Then ReplaceGasSingle = 0 Else ReplaceGasSingle = TxtReplaceGas.Text
        If Not IsNumeric(TxtACrough.Text) Then AACroughSingle = 0 Else AACroughSingle = TxtACrough.Text
        If Not IsNumeric(TxtACcomplete.Text) Then AACcompleteSingle = 0 Else AACcompleteSingle = TxtACcomplete.Text
        If Not IsNumeric(TxtACChase.Text) Then AACchaseSingle = 0 Else AACchaseSingle = TxtACChase.Text
        If Not IsNumeric(TxtFurnaceReplace.Text) Then FurnaceReplaceSingle = 0 Else FurnaceReplaceSingle = TxtFurnaceReplace.Text
        If Not IsNumeric(TxtFurnaceRepair.Text) Then FurnaceRepairSingle = 0 Else FurnaceRepairSingle = TxtFurnaceRepair.Text
        If Not IsNumeric(TxtBaseBoardReplace.Text) Then BaseBoardReplaceSingle = 0 Else BaseBoardReplaceSingle = TxtBaseBoardReplace.Text
        If Not IsNumeric(TxtNewHeatLines.Text) Then NewHeatLinesSingle = 0 Else NewHeatLinesSingle = TxtNewHeatLines.Text
        If Not IsNumeric(TxtChimneyLiner.Text) Then ChimneyLinerSingle = 0 Else ChimneyLinerSingle = TxtChimneyLiner.Text
        If Not IsNumeric(TxtChimneyReplace.Text) Then ChimneyReplaceSingle = 0 Else ChimneyReplaceSingle = TxtChimneyReplace.Text
        If Not IsNumeric(TxtEleServiceReplace.Text) Then EleServiceReplaceSingle = 0 Else EleServiceReplaceSingle = TxtEleServiceReplace.Text
        If Not IsNumeric(TxtElePanelReplace.Text) Then ElePanelReplaceSingle = 0 Else ElePanelReplaceSingle = TxtElePanelReplace.Text
        If Not IsNumeric(TxtRemoveReplaceWiring.Text) Then ReplaceWiringSingle = 0 Else ReplaceWiringSingle = TxtRemoveReplaceWiring.Text
        If Not IsNumeric(TxtEleFloorHeat.Text) Then EleFloorHeatSingle = 0 Else EleFloorHeatSingle = TxtEleFloorHeat.Text

        ' This line holds all twenty mechanical inputs. Adding a new field means adding it here as
        ' well as parsing it above.
        tMechanicals = WaterMeterSingle + FixturesSingle + WellPumpSingle + WellTankSingle + ReplaceDamagedPipesSingle + ReplaceDamagedWasteSingle + ReplaceGasSingle + AACroughSingle + AACcompleteSingle + AACchaseSingle + FurnaceReplaceSingle + FurnaceRepairSingle + BaseBoardReplaceSingle + NewHeatLinesSingle + ChimneyLinerSingle + ChimneyReplaceSingle + EleServiceReplaceSingle + ElePanelReplaceSingle + ReplaceWiringSingle + EleFloorHeatSingle

        TxtTotalMechanicals.Text = Format(tMechanicals, "Currency")


    End Sub

    ''' <summary>
    ''' Insulation and sheetrock section. The result goes to tInsulationSheetrock.
    ''' </summary>
    Private Sub InsulationCalc()
        Dim IFireCaulkSingle As Decimal
        Dim IInsulationLaborSingle As Decimal

        Dim IInsulationFiberglassSingle As Decimal
        Dim IInsulationFoamSingle As Decimal

        Dim SSheetrockLabSingle As Decimal
        Dim SSheetrockMatSingle As Decimal
        Dim STapeNspackelSingle As Decimal

        If Not IsNumeric(TxtInsulationLabor.Text) Then IInsulationLaborSingle = 0 Else IInsulationLaborSingle = TxtInsulationLabor.Text
        If Not IsNumeric(TxtInsulationFiberglass.Text) Then IInsulationFiberglassSingle = 0 Else IInsulationFiberglassSingle = TxtInsulationFiberglass.Text
        If Not IsNumeric(TxtInsulationFoam.Text) Then IInsulationFoamSingle = 0 Else IInsulationFoamSingle = TxtInsulationFoam.Text
        If Not IsNumeric(TxtFireCaulk.Text) Then IFireCaulkSingle = 0 Else IFireCaulkSingle = TxtFireCaulk.Text
        If Not IsNumeric(TxtSheetrockMat.Text) Then SSheetrockMatSingle = 0 Else SSheetrockMatSingle = TxtSheetrockMat.Text
        If Not IsNumeric(TxtSheetrockLab.Text) Then SSheetrockLabSingle = 0 Else SSheetrockLabSingle = TxtSheetrockLab.Text
        If Not IsNumeric(TxtTapeNspackel.Text) Then STapeNspackelSingle = 0 Else STapeNspackelSingle = TxtTapeNspackel.Text

        ' There are seven terms: four insulation items followed by three sheetrock items. All
        ' seven default to zero when their box is blank.
        tInsulationSheetrock = IInsulationLaborSingle + IInsulationFiberglassSingle + IInsulationFoamSingle + IFireCaulkSingle _
        + SSheetrockMatSingle + SSheetrockLabSingle + STapeNspackelSingle

        ' This is the last section shown on this form. Its total also reaches HardCostTotal
        ' through CalculateHardCost and is not stored anywhere else here.
        TxtTotalInsulation.Text = Format(tInsulationSheetrock, "Currency")


    End Sub

End Class
