' Works out a renovation's hard cost from the cost entries typed into the form's text boxes, one
' section at a time. Each section routine reads its boxes and counts anything non-numeric,
' including a blank box, as zero. It adds the amounts into a section total field shared across the
' partial class and shows that total as currency. CalculateHardCost runs the section routines and
' then adds their total fields into MainForm.HardCostTotal, so the grand total is current only
' after every section routine has run in the same pass.
Imports System.Data.SqlServerCe
Partial Public Class Frm3HardCost
    Inherits Form

    ''' <summary>
    ''' This is the entry point for a full recalculation. The section calls come first because the
    ''' sum below reads the tDemo through tServiceMisc fields they assign; a field whose routine did
    ''' not run would still hold whatever it held before.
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
        ' The grand total is the plain sum of the nine section fields, and nothing here rounds it.
        ' For example, section totals of 650.50 and 1200 with the rest zero give 1850.50.
        MainForm.HardCostTotal = tDemo + tExcavation + tFoundationFrame + tRoofSiding + tMechanicals + tInsulationSheetrock + _
            tTrimCabs + tFloorFinishes + tServiceMisc

    End Sub

    ''' <summary>
    ''' Sums the demolition entries into tDemo. Each of the fourteen boxes is read independently, so
    ''' one bad entry zeroes only itself and never affects the others.
    ''' </summary>
    Private Sub DemoCalc()
        Dim DAuxilaryBuild As Decimal
        Dim DCabs As Decimal
        Dim DCeramic As Decimal
        Dim DDumster As Decimal
        Dim DEle As Decimal
        Dim DFlooring As Decimal
        Dim DFoundation As Decimal
        Dim DFraming As Decimal
        Dim DLandscape As Decimal
        Dim DMiscLabor As Decimal
        Dim DPlumbLines As Decimal

        Dim DRemoveEle As Decimal
        Dim DRemoveGas As Decimal
        Dim DSheetrock As Decimal


        ' Every line applies the same rule: IsNumeric rejects blank or non-numeric text, which
        ' counts as 0, and otherwise VB's implicit string-to-Decimal conversion parses the text.
        ' Negative amounts pass the check and reduce the total, so "-100" becomes -100.
        If Not IsNumeric(TxtDEle.Text) Then DEle = 0 Else DEle = TxtDEle.Text
        If Not IsNumeric(TxtDRemoveEle.Text) Then DRemoveEle = 0 Else DRemoveEle = TxtDRemoveEle.Text
        If Not IsNumeric(TxtDRemoveGas.Text) Then DRemoveGas = 0 Else DRemoveGas = TxtDRemoveGas.Text
        If Not IsNumeric(TxtDPlumbLines.Text) Then DPlumbLines = 0 Else DPlumbLines = TxtDPlumbLines.Text
        If Not IsNumeric(TxtDCabs.Text) Then DCabs = 0 Else DCabs = TxtDCabs.Text
        If Not IsNumeric(TxtDFlooring.Text) Then DFlooring = 0 Else DFlooring = TxtDFlooring.Text
        If Not IsNumeric(TxtDCeramic.Text) Then DCeramic = 0 Else DCeramic = TxtDCeramic.Text
        If Not IsNumeric(TxtDSheetrock.Text) Then DSheetrock = 0 Else DSheetrock = TxtDSheetrock.Text
        If Not IsNumeric(TxtDFraming.Text) Then DFraming = 0 Else DFraming = TxtDFraming.Text
        If Not IsNumeric(TxtDFoundation.Text) Then DFoundation = 0 Else DFoundation = TxtDFoundation.Text
        If Not IsNumeric(TxtDLandscape.Text) Then DLandscape = 0 Else DLandscape = TxtDLandscape.Text
        If Not IsNumeric(TxtDAuxilaryBuild.Text) Then DAuxilaryBuild = 0 Else DAuxilaryBuild = TxtDAuxilaryBuild.Text
        If Not IsNumeric(TxtDDumster.Text) Then DDumster = 0 Else DDumster = TxtDDumster.Text
        If Not IsNumeric(TxtDMiscLabor.Text) Then DMiscLabor = 0 Else DMiscLabor = TxtDMiscLabor.Text


        ' Worked example: TxtDEle "250", TxtDCabs "abc", TxtDDumster "400.50" and every other box
        ' blank give 250 + 0 + 400.50 = 650.50. The field must be assigned before
        ' CalculateHardCost sums it.
        tDemo = DEle + DRemoveEle + DRemoveGas + DPlumbLines + DCabs + DFlooring + DCeramic + _
            DSheetrock + DFraming + DFoundation + DLandscape + DAuxilaryBuild + DDumster + DMiscLabor

        ' Format with "Currency" uses the current culture's currency pattern, so 650.50 shows as
        ' $650.50 under en-US. The text box is output only and these routines never read it back.
        TxtTotalDemo.Text = Format(tDemo, "Currency")

    End Sub

    ''' <summary>
    ''' Sums twenty site-work entries into tExcavation, including the landscaping boxes.
    ''' TxtLandscapeRepairs, TxtLPlantings, TxtLPavers, TxtLWalls and TxtLFeatures feed this total
    ''' rather than a separate landscaping one.
    ''' </summary>
    Private Sub ExcavationCalc()
        Dim EBackFill As Decimal
        Dim EDriveReplace As Decimal
        Dim EEleTrench As Decimal
        Dim EExpandSeptic As Decimal
        Dim EExcavation As Decimal
        Dim EEtree As Decimal
        Dim EFootingDrain As Decimal
        Dim EGasTrench As Decimal
        Dim ELandscape As Decimal
        Dim ERemoveOilTank As Decimal
        Dim EReplaceSeptic As Decimal
        Dim EReplaceWaterMain As Decimal
        Dim ESlabFill As Decimal
        Dim ESonotubes As Decimal
        Dim EWaterProof As Decimal
        Dim EWaterTrench As Decimal
        Dim EPlantings As Decimal
        Dim EPavers As Decimal
        Dim EWalls As Decimal
        Dim EFeatures As Decimal


        ' The same zero-on-non-numeric rule applies here. Box names and variable names do not
        ' always match (TxtEtree is read into EEtree), so check the pairing when adding or
        ' renaming a field.
        If Not IsNumeric(TxtEtree.Text) Then EEtree = 0 Else EEtree = TxtEtree.Text
        If Not IsNumeric(TxtEExcavation.Text) Then EExcavation = 0 Else EExcavation = TxtEExcavation.Text
        If Not IsNumeric(TxtESlabFill.Text) Then ESlabFill = 0 Else ESlabFill = TxtESlabFill.Text
        If Not IsNumeric(TxtEBackFill.Text) Then EBackFill = 0 Else EBackFill = TxtEBackFill.Text
        If Not IsNumeric(TxtEFootingDrain.Text) Then EFootingDrain = 0 Else EFootingDrain = TxtEFootingDrain.Text
        If Not IsNumeric(TxtEWaterProof.Text) Then EWaterProof = 0 Else EWaterProof = TxtEWaterProof.Text
        If Not IsNumeric(TxtESonotubes.Text) Then ESonotubes = 0 Else ESonotubes = TxtESonotubes.Text
        If Not IsNumeric(TxtERemoveOilTank.Text) Then ERemoveOilTank = 0 Else ERemoveOilTank = TxtERemoveOilTank.Text
        If Not IsNumeric(TxtEEleTrench.Text) Then EEleTrench = 0 Else EEleTrench = TxtEEleTrench.Text
        If Not IsNumeric(TxtEWaterTrench.Text) Then EWaterTrench = 0 Else EWaterTrench = TxtEWaterTrench.Text
        If Not IsNumeric(TxtEGasTrench.Text) Then EGasTrench = 0 Else EGasTrench = TxtEGasTrench.Text
        If Not IsNumeric(TxtEExpandSeptic.Text) Then EExpandSeptic = 0 Else EExpandSeptic = TxtEExpandSeptic.Text
        If Not IsNumeric(TxtEDriveReplace.Text) Then EDriveReplace = 0 Else EDriveReplace = TxtEDriveReplace.Text
        If Not IsNumeric(TxtEReplaceWaterMain.Text) Then EReplaceWaterMain = 0 Else EReplaceWaterMain = TxtEReplaceWaterMain.Text
        If Not IsNumeric(TxtEReplaceSeptic.Text) Then EReplaceSeptic = 0 Else EReplaceSeptic = TxtEReplaceSeptic.Text
        ' This landscape amount comes from TxtLandscapeRepairs and is separate from TxtDLandscape,
        ' which DemoCalc adds into tDemo. Each box is counted once, in its own section's total.
        If Not IsNumeric(TxtLandscapeRepairs.Text) Then ELandscape = 0 Else ELandscape = TxtLandscapeRepairs.Text
        If Not IsNumeric(TxtLPlantings.Text) Then EPlantings = 0 Else EPlantings = TxtLPlantings.Text
        If Not IsNumeric(TxtLPavers.Text) Then EPavers = 0 Else EPavers = TxtLPavers.Text
        If Not IsNumeric(TxtLWalls.Text) Then EWalls = 0 Else EWalls = TxtLWalls.Text
        If Not IsNumeric(TxtLFeatures.Text) Then EFeatures = 0 Else EFeatures = TxtLFeatures.Text

        ' A new excavation input must be added both to a read line above and to this sum. A
        ' variable left out of the sum has no effect on any total.
        tExcavation = EEtree + EExcavation + ESlabFill + EBackFill + EFootingDrain + EWaterProof + _
            ESonotubes + ERemoveOilTank + EEleTrench + EWaterTrench + EGasTrench + EExpandSeptic + _
            EDriveReplace + EReplaceWaterMain + EReplaceSeptic + ELandscape + EPlantings + EPavers + EWalls + _
            EFeatures


        TxtTotalExcavation.Text = Format(tExcavation, "Currency")

    End Sub

    ''' <summary>
    ''' Sums foundation, framing, lumber, deck, stair, window and door entries, twenty-six in all,
    ''' into the single field tFoundationFrame, which CalculateHardCost adds to the grand total.
    ''' </summary>
    Private Sub FoundationCalc()
        Dim FCapExistSlab As Decimal
        Dim FExistStoopRepair As Decimal

        Dim FrFramingLabor As Decimal
        Dim FrDeckLabor As Decimal
        Dim FrNewFooting As Decimal

        Dim FrFramingMaterial As Decimal
        Dim FrNewWalls As Decimal

        Dim FrNewStoop As Decimal
        Dim FrNewSonotube As Decimal

        Dim FrNewTooth As Decimal
        Dim FrNewWindows As Decimal

        Dim FrNewSlab As Decimal
        Dim FrGarageDoors As Decimal

        Dim FDeckMaterial As Decimal
        Dim FReplaceIntStairs As Decimal
        Dim FReplacementWindows As Decimal
        Dim FExtDoors As Decimal

        Dim FTrusses As Decimal
        Dim FSteelBeam As Decimal
        Dim FMiscLumber As Decimal

        Dim FCutOpening As Decimal
        Dim FExistFooting As Decimal
        Dim FExistWalls As Decimal
        Dim FExistSlab As Decimal
        Dim FWaterProof As Decimal
        Dim FSumpPump As Decimal


        ' Existing-foundation work is read first, then new concrete, framing and lumber, then
        ' deck, stairs, windows and doors. The read order has no effect on the result because
        ' every value is only added.
        If Not IsNumeric(TxtFexistFooting.Text) Then FExistFooting = 0 Else FExistFooting = TxtFexistFooting.Text
        If Not IsNumeric(TxtFExistWalls.Text) Then FExistWalls = 0 Else FExistWalls = TxtFExistWalls.Text
        If Not IsNumeric(TxtFexistSlab.Text) Then FExistSlab = 0 Else FExistSlab = TxtFexistSlab.Text
        If Not IsNumeric(TxtFCapExistSlab.Text) Then FCapExistSlab = 0 Else FCapExistSlab = TxtFCapExistSlab.Text
        If Not IsNumeric(TxtFWaterProof.Text) Then FWaterProof = 0 Else FWaterProof = TxtFWaterProof.Text
        If Not IsNumeric(TxtFSumpPump.Text) Then FSumpPump = 0 Else FSumpPump = TxtFSumpPump.Text

        If Not IsNumeric(TxtFCutOpening.Text) Then FCutOpening = 0 Else FCutOpening = TxtFCutOpening.Text
        If Not IsNumeric(TxtFExistStoopRepair.Text) Then FExistStoopRepair = 0 Else FExistStoopRepair = TxtFExistStoopRepair.Text
        If Not IsNumeric(TxtNewFooting.Text) Then FrNewFooting = 0 Else FrNewFooting = TxtNewFooting.Text
        If Not IsNumeric(TxtNewWalls.Text) Then FrNewWalls = 0 Else FrNewWalls = TxtNewWalls.Text

        If Not IsNumeric(TxtNewSlab.Text) Then FrNewSlab = 0 Else FrNewSlab = TxtNewSlab.Text
        If Not IsNumeric(TxtNewStoop.Text) Then FrNewStoop = 0 Else FrNewStoop = TxtNewStoop.Text
        If Not IsNumeric(TxtNewSonotube.Text) Then FrNewSonotube = 0 Else FrNewSonotube = TxtNewSonotube.Text
        If Not IsNumeric(TxtNewTooth.Text) Then FrNewTooth = 0 Else FrNewTooth = TxtNewTooth.Text
        If Not IsNumeric(TxtFramingLabor.Text) Then FrFramingLabor = 0 Else FrFramingLabor = TxtFramingLabor.Text
        ' TxtFramingLumber feeds FrFramingMaterial and, further down, TxtDeckLumber feeds
        ' FDeckMaterial, so the box and variable names differ for these two pairs.
        If Not IsNumeric(TxtFramingLumber.Text) Then FrFramingMaterial = 0 Else FrFramingMaterial = TxtFramingLumber.Text
        If Not IsNumeric(TxtTrusses.Text) Then FTrusses = 0 Else FTrusses = TxtTrusses.Text
        If Not IsNumeric(TxtSteelBeam.Text) Then FSteelBeam = 0 Else FSteelBeam = TxtSteelBeam.Text
        If Not IsNumeric(TxtMiscLumber.Text) Then FMiscLumber = 0 Else FMiscLumber = TxtMiscLumber.Text
        If Not IsNumeric(TxtDeckLabor.Text) Then FrDeckLabor = 0 Else FrDeckLabor = TxtDeckLabor.Text

        If Not IsNumeric(TxtDeckLumber.Text) Then FDeckMaterial = 0 Else FDeckMaterial = TxtDeckLumber.Text
        If Not IsNumeric(TxtReplaceIntStairs.Text) Then FReplaceIntStairs = 0 Else FReplaceIntStairs = TxtReplaceIntStairs.Text
        If Not IsNumeric(TxtReplacementWindows.Text) Then FReplacementWindows = 0 Else FReplacementWindows = TxtReplacementWindows.Text
        If Not IsNumeric(TxtNewWindows.Text) Then FrNewWindows = 0 Else FrNewWindows = TxtNewWindows.Text
        If Not IsNumeric(TxtExtDoors.Text) Then FExtDoors = 0 Else FExtDoors = TxtExtDoors.Text
        If Not IsNumeric(TxtGarageDoors.Text) Then FrGarageDoors = 0 Else FrGarageDoors = TxtGarageDoors.Text


        ' Each of the twenty-six values read above appears once in this sum. For example,
        ' TxtNewFooting 3000, TxtFramingLumber 4500 and TxtGarageDoors 1200 with the rest blank
        ' give 8700.
        tFoundationFrame = FExistFooting + FExistWalls + FExistSlab + FCapExistSlab + FWaterProof + _
            FSumpPump + FCutOpening + FExistStoopRepair + FrNewFooting + FrNewWalls + FrNewSlab + _
            FrNewStoop + FrNewSonotube + FrNewTooth + FrFramingLabor + FrFramingMaterial + FTrusses + _
            FSteelBeam + FMiscLumber + FrDeckLabor + FDeckMaterial + FReplaceIntStairs + FReplacementWindows + _
            FrNewWindows + FExtDoors + FrGarageDoors

        TxtTotalFoundation.Text = Format(tFoundationFrame, "Currency")

    End Sub

    ''' <summary>
    ''' Combines roofing, gutter and siding work into tRoofSiding. The R-prefixed values cover roof
    ''' and gutters, and the S-prefixed ones cover siding, shutters and TxtUnderInsulation, all in
    ''' one total.
    ''' </summary>
    Private Sub RoofCalc()
        Dim RMainRoofMaterial As Decimal
        Dim RMainRoofLabor As Decimal
        Dim RRemoveOldRoof As Decimal
        Dim RRemoveOldGutter As Decimal
        Dim RRoofDeckRepairs As Decimal

        Dim RNewGutter As Decimal
        Dim SSidingMaterial As Decimal
        Dim SSidingLabor As Decimal
        Dim SRemoveOldSiding As Decimal
        Dim SReplaceExistShutters As Decimal

        Dim SUnderInsulation As Decimal


        If Not IsNumeric(TxtRoofMaterial.Text) Then RMainRoofMaterial = 0 Else RMainRoofMaterial = TxtRoofMaterial.Text
        If Not IsNumeric(TxtRoofLabor.Text) Then RMainRoofLabor = 0 Else RMainRoofLabor = TxtRoofLabor.Text
        If Not IsNumeric(TxtRemoveOldRoof.Text) Then RRemoveOldRoof = 0 Else RRemoveOldRoof = TxtRemoveOldRoof.Text
        If Not IsNumeric(TxtRemoveOldGutter.Text) Then RRemoveOldGutter = 0 Else RRemoveOldGutter = TxtRemoveOldGutter.Text
        If Not IsNumeric(TxtRoofDeckRepairs.Text) Then RRoofDeckRepairs = 0 Else RRoofDeckRepairs = TxtRoofDeckRepairs.Text
        If Not IsNumeric(TxtNewGutter.Text) Then RNewGutter = 0 Else RNewGutter = TxtNewGutter.Text

        ' Siding and under-insulation amounts go into the roof total, not tInsulationSheetrock.
        ' Moving TxtUnderInsulation to the insulation section would shift money between the two
        ' displayed totals without changing HardCostTotal.
        If Not IsNumeric(TxtSidingMaterial.Text) Then SSidingMaterial = 0 Else SSidingMaterial = TxtSidingMaterial.Text
        If Not IsNumeric(TxtSidingLabor.Text) Then SSidingLabor = 0 Else SSidingLabor = TxtSidingLabor.Text
        If Not IsNumeric(TxtRemoveOldSiding.Text) Then SRemoveOldSiding = 0 Else SRemoveOldSiding = TxtRemoveOldSiding.Text
        If Not IsNumeric(TxtReplaceExistShutters.Text) Then SReplaceExistShutters = 0 Else SReplaceExistShutters = TxtReplaceExistShutters.Text
        If Not IsNumeric(TxtUnderInsulation.Text) Then SUnderInsulation = 0 Else SUnderInsulation = TxtUnderInsulation.Text

        ' Example: roof material 8000, roof labor 5000, old roof removal 1500 and new gutter 900
        ' with the other boxes blank give 15400.
        tRoofSiding = RMainRoofMaterial + RMainRoofLabor + RRemoveOldRoof + _
            RRoofDeckRepairs + RRemoveOldGutter + RNewGutter + _
            SSidingMaterial + SSidingLabor + SRemoveOldSiding + _
            SReplaceExistShutters + SUnderInsulation

        ' The displayed value is rounded for display only. tRoofSiding keeps the unrounded amount
        ' that goes into the grand total.
        TxtTotalRoof.Text = Format(tRoofSiding, "Currency")


    End Sub

    ''' <summary>
    ''' Sums twenty plumbing, well, gas, air-conditioning, heating, chimney and electrical entries
    ''' into tMechanicals, following the same read, zero-if-invalid and sum pattern as the other
    ''' sections.
    ''' </summary>
    Private Sub MechanicalsCalc()
        Dim AACchase As Decimal
        Dim AACcomplete As Decimal
        Dim AACrough As Decimal

        Dim BaseBoardReplace As Decimal
        Dim ChimneyLiner As Decimal
        Dim EleFloorHeat As Decimal
        Dim ElePanelReplace As Decimal
        Dim EleServiceReplace As Decimal

        Dim Fixtures As Decimal
        Dim FurnaceReplace As Decimal
        Dim FurnaceRepair As Decimal
        Dim WaterMeter As Decimal
        Dim ReplaceDamagedPipes As Decimal

        Dim ReplaceDamagedWaste As Decimal
        Dim WellPump As Decimal
        Dim WellTank As Decimal
        Dim ChimneyReplace As Decimal
        Dim ReplaceGas As Decimal
        Dim NewHeatLines As Decimal
        Dim ReplaceWiring As Decimal

        If Not IsNumeric(TxtWaterMeter.Text) Then WaterMeter = 0 Else WaterMeter = TxtWaterMeter.Text
        If Not IsNumeric(TxtFixtures.Text) Then Fixtures = 0 Else Fixtures = TxtFixtures.Text
        If Not IsNumeric(TxtWellPump.Text) Then WellPump = 0 Else WellPump = TxtWellPump.Text
        If Not IsNumeric(TxtWellTank.Text) Then WellTank = 0 Else WellTank = TxtWellTank.Text
        If Not IsNumeric(TxtReplaceDamagedPipes.Text) Then ReplaceDamagedPipes = 0 Else ReplaceDamagedPipes = TxtReplaceDamagedPipes.Text
        If Not IsNumeric(TxtReplaceDamagedWaste.Text) Then ReplaceDamagedWaste = 0 Else ReplaceDamagedWaste = TxtReplaceDamagedWaste.Text
        If Not IsNumeric(TxtReplaceGas.Text) Then ReplaceGas = 0 Else ReplaceGas = TxtReplaceGas.Text
        If Not IsNumeric(TxtACrough.Text) Then AACrough = 0 Else AACrough = TxtACrough.Text
        If Not IsNumeric(TxtACcomplete.Text) Then AACcomplete = 0 Else AACcomplete = TxtACcomplete.Text
        If Not IsNumeric(TxtACChase.Text) Then AACchase = 0 Else AACchase = TxtACChase.Text
        If Not IsNumeric(TxtFurnaceReplace.Text) Then FurnaceReplace = 0 Else FurnaceReplace = TxtFurnaceReplace.Text
        If Not IsNumeric(TxtFurnaceRepair.Text) Then FurnaceRepair = 0 Else FurnaceRepair = TxtFurnaceRepair.Text
        If Not IsNumeric(TxtBaseBoardReplace.Text) Then BaseBoardReplace = 0 Else BaseBoardReplace = TxtBaseBoardReplace.Text
        If Not IsNumeric(TxtNewHeatLines.Text) Then NewHeatLines = 0 Else NewHeatLines = TxtNewHeatLines.Text
        If Not IsNumeric(TxtChimneyLiner.Text) Then ChimneyLiner = 0 Else ChimneyLiner = TxtChimneyLiner.Text
        If Not IsNumeric(TxtChimneyReplace.Text) Then ChimneyReplace = 0 Else ChimneyReplace = TxtChimneyReplace.Text
        If Not IsNumeric(TxtEleServiceReplace.Text) Then EleServiceReplace = 0 Else EleServiceReplace = TxtEleServiceReplace.Text
        If Not IsNumeric(TxtElePanelReplace.Text) Then ElePanelReplace = 0 Else ElePanelReplace = TxtElePanelReplace.Text
        ' TxtRemoveReplaceWiring is read into ReplaceWiring; the box name carries an extra word
        ' that the variable does not.
        If Not IsNumeric(TxtRemoveReplaceWiring.Text) Then ReplaceWiring = 0 Else ReplaceWiring = TxtRemoveReplaceWiring.Text
        If Not IsNumeric(TxtEleFloorHeat.Text) Then EleFloorHeat = 0 Else EleFloorHeat = TxtEleFloorHeat.Text

        ' Each of the twenty values read above is added once. For instance, a furnace replacement
        ' of 6500 and an electrical panel replacement of 2300 with the rest blank give 8800.
        tMechanicals = WaterMeter + Fixtures + WellPump + WellTank + ReplaceDamagedPipes + ReplaceDamagedWaste + ReplaceGas + AACrough + AACcomplete + AACchase + FurnaceReplace + FurnaceRepair + BaseBoardReplace + NewHeatLines + ChimneyLiner + ChimneyReplace + EleServiceReplace + ElePanelReplace + ReplaceWiring + EleFloorHeat

        TxtTotalMechanicals.Text = Format(tMechanicals, "Currency")


    End Sub

    ''' <summary>
    ''' Sums seven insulation and sheetrock entries into tInsulationSheetrock and shows the result
    ''' in TxtTotalInsulation.
    ''' </summary>
    Private Sub InsulationCalc()
        Dim IFireCaulk As Decimal
        Dim IInsulationLabor As Decimal

        Dim IInsulationFiberglass As Decimal
        Dim IInsulationFoam As Decimal

        Dim SSheetrockLab As Decimal
        Dim SSheetrockMat As Decimal
        Dim STapeNspackel As Decimal

        If Not IsNumeric(TxtInsulationLabor.Text) Then IInsulationLabor = 0 Else IInsulationLabor = TxtInsulationLabor.Text
        If Not IsNumeric(TxtInsulationFiberglass.Text) Then IInsulationFiberglass = 0 Else IInsulationFiberglass = TxtInsulationFiberglass.Text
        If Not IsNumeric(TxtInsulationFoam.Text) Then IInsulationFoam = 0 Else IInsulationFoam = TxtInsulationFoam.Text
        If Not IsNumeric(TxtFireCaulk.Text) Then IFireCaulk = 0 Else IFireCaulk = TxtFireCaulk.Text
        If Not IsNumeric(TxtSheetrockMat.Text) Then SSheetrockMat = 0 Else SSheetrockMat = TxtSheetrockMat.Text
        If Not IsNumeric(TxtSheetrockLab.Text) Then SSheetrockLab = 0 Else SSheetrockLab = TxtSheetrockLab.Text
        If Not IsNumeric(TxtTapeNspackel.Text) Then STapeNspackel = 0 Else STapeNspackel = TxtTapeNspackel.Text

        ' Example: insulation labor 1800, fiberglass 950, sheetrock material 2100 and sheetrock
        ' labor 2600 with the other boxes blank give 7450.
        tInsulationSheetrock = IInsulationLabor + IInsulationFiberglass + IInsulationFoam + IFireCaulk _
        + SSheetrockMat + SSheetrockLab + STapeNspackel

        ' As in the other sections, only the display text is formatted, and the field keeps the
        ' full sum that CalculateHardCost adds into the grand total.
        TxtTotalInsulation.Text = Format(tInsulationSheetrock, "Currency")


    End Sub

End Class
