Imports System.Data.SqlServerCe
Partial Public Class Frm3HardCost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks every amount box on this form and unchecks the site-check boxes. The blank boxes
    ''' cannot be converted by UpdateHardCost, so each must be refilled with a number, such as 0,
    ''' before saving again. The customer and project selection and the data tables are left as they
    ''' are.
    ''' </summary>
    Public Sub Clear()
        Me.TxtDEle.Text = ""
        Me.TxtDRemoveEle.Text = ""
        Me.TxtDRemoveGas.Text = ""
        Me.TxtDPlumbLines.Text = ""
        Me.TxtDCabs.Text = ""
        Me.TxtDFlooring.Text = ""
        Me.TxtDMiscLabor.Text = ""
        Me.TxtDCeramic.Text = ""
        Me.TxtDFraming.Text = ""
        Me.TxtDSheetrock.Text = ""
        Me.TxtDFoundation.Text = ""
        Me.TxtDLandscape.Text = ""
        Me.TxtDAuxilaryBuild.Text = ""
        Me.TxtDDumster.Text = ""
        Me.TxtTotalDemo.Text = ""
        ' Unchecked boxes are stored as 0 when UpdateHardCost runs.
        Me.CBCallDig.Checked = False
        Me.CBDRoadOpen.Checked = False
        Me.CBDPhone.Checked = False
        Me.CBDEledisconnect.Checked = False
        Me.CBDWater.Checked = False
        Me.CBDSeptic.Checked = False
        Me.CBDBuilding.Checked = False
        Me.CBDPropLine.Checked = False
        Me.CBDWetlands.Checked = False
        Me.TxtEtree.Text = ""
        Me.TxtEExcavation.Text = ""
        Me.TxtESlabFill.Text = ""
        Me.TxtEBackFill.Text = ""
        Me.TxtEFootingDrain.Text = ""
        Me.TxtEWaterProof.Text = ""
        Me.TxtESonotubes.Text = ""
        Me.TxtERemoveOilTank.Text = ""
        Me.TxtEEleTrench.Text = ""
        Me.TxtEWaterTrench.Text = ""
        Me.TxtEGasTrench.Text = ""
        Me.TxtEExpandSeptic.Text = ""
        Me.TxtEDriveReplace.Text = ""
        Me.TxtEReplaceWaterMain.Text = ""
        Me.TxtEReplaceSeptic.Text = ""
        Me.TxtLandscapeRepairs.Text = ""
        Me.TxtLPlantings.Text = ""
        Me.TxtLPavers.Text = ""
        Me.TxtLWalls.Text = ""
        Me.TxtLFeatures.Text = ""
        Me.TxtTotalExcavation.Text = ""
        Me.TxtFexistFooting.Text = ""
        Me.TxtFExistWalls.Text = ""
        Me.TxtFexistSlab.Text = ""
        Me.TxtFCapExistSlab.Text = ""
        Me.TxtFWaterProof.Text = ""
        Me.TxtFSumpPump.Text = ""
        Me.TxtFCutOpening.Text = ""
        Me.TxtFExistStoopRepair.Text = ""
        Me.TxtNewFooting.Text = ""
        Me.TxtNewWalls.Text = ""
        Me.TxtNewSlab.Text = ""
        Me.TxtNewStoop.Text = ""
        Me.TxtNewSonotube.Text = ""
        Me.TxtNewTooth.Text = ""
        Me.TxtFramingLabor.Text = ""
        Me.TxtFramingLumber.Text = ""
        Me.TxtTrusses.Text = ""
        Me.TxtSteelBeam.Text = ""
        Me.TxtMiscLumber.Text = ""
        Me.TxtDeckLabor.Text = ""
        Me.TxtDeckLumber.Text = ""
        Me.TxtReplaceIntStairs.Text = ""
        Me.TxtReplacementWindows.Text = ""
        Me.TxtNewWindows.Text = ""
        Me.TxtExtDoors.Text = ""
        Me.TxtGarageDoors.Text = ""
        Me.TxtTotalFoundation.Text = ""
        Me.TxtRoofMaterial.Text = ""
        Me.TxtRoofLabor.Text = ""
        Me.TxtRemoveOldRoof.Text = ""
        Me.TxtRoofDeckRepairs.Text = ""
        Me.TxtRemoveOldGutter.Text = ""
        Me.TxtNewGutter.Text = ""
        Me.TxtSidingMaterial.Text = ""
        Me.TxtSidingLabor.Text = ""
        Me.TxtRemoveOldSiding.Text = ""
        Me.TxtReplaceExistShutters.Text = ""
        Me.TxtUnderInsulation.Text = ""
        Me.TxtTotalRoof.Text = ""
        Me.TxtWaterMeter.Text = ""
        Me.TxtFixtures.Text = ""
        Me.TxtWellPump.Text = ""
        Me.TxtWellTank.Text = ""
        Me.TxtReplaceDamagedPipes.Text = ""
        Me.TxtReplaceDamagesWaste.Text = ""
        Me.TxtReplaceGas.Text = ""
        Me.TxtFurnaceReplace.Text = ""
        Me.TxtFurnaceRepair.Text = ""
        Me.TxtBaseBoardReplace.Text = ""
        Me.TxtNewHeatLines.Text = ""
        Me.TxtChimneyLiner.Text = ""
        Me.TxtChimneyReplace.Text = ""
        Me.TxtACrough.Text = ""
        Me.TxtACcomplete.Text = ""
        Me.TxtACChase.Text = ""
        Me.TxtEleServiceReplace.Text = ""
        Me.TxtElePanelReplace.Text = ""
        Me.TxtRemoveReplaceWiring.Text = ""
        Me.TxtEleFloorHeat.Text = ""
        Me.TxtTotalMechanicals.Text = ""
        Me.TxtInsulationLabor.Text = ""
        Me.TxtInsulationFiberglass.Text = ""
        Me.TxtInsulationFoam.Text = ""
        Me.TxtFireCaulk.Text = ""
        Me.TxtSheetrockMat.Text = ""
        Me.TxtSheetrockLab.Text = ""
        Me.TxtTapeNspackel.Text = ""
        Me.TxtTotalInsulation.Text = ""
        Me.TxtMouldings.Text = ""
        Me.TxtIntDoors.Text = ""
        Me.TxtWindowExtensions.Text = ""
        Me.TxtTrimLabor.Text = ""
        Me.TxtRailings.Text = ""
        Me.TxtPaintMat.Text = ""
        Me.TxtPaintLabor.Text = ""
        Me.TxtCaulk.Text = ""
        Me.TxtExtPaintMat.Text = ""
        Me.TxtExtPaintLab.Text = ""
        Me.TxtKitCab.Text = ""
        Me.TxtKitTops.Text = ""
        Me.TxtBathCab.Text = ""
        Me.TxtBathTops.Text = ""
        Me.TxtMedCab.Text = ""
        Me.TxtCabinetLabor.Text = ""
        Me.TxtTotalTrim.Text = ""
        Me.TxtCarpeting.Text = ""
        Me.TxtVinylFloor.Text = ""
        Me.TxtRefinishOakFloor.Text = ""
        Me.TxtInstallNewOak.Text = ""
        Me.TxtCeramicMaterial.Text = ""
        Me.TxtCeramicLab.Text = ""
        Me.TxtTotalFloorFinish.Text = ""
        Me.TxtAppRange.Text = ""
        Me.TxtAppHood.Text = ""
        Me.TxtAppDishWash.Text = ""
        Me.TxtAppRefridg.Text = ""
        Me.TxtAppWasher.Text = ""
        Me.TxtAppDrier.Text = ""
        Me.TxtClosetSystem.Text = ""
        Me.TxtServiceMechFinal.Text = ""
        Me.TxtServiceMechWarranty.Text = ""
        Me.TxtServiceWorkMaterial.Text = ""
        Me.TxtFinalClean.Text = ""
        Me.TxtTotalService.Text = ""
    End Sub

    ''' <summary>
    ''' Saves the form in two calls. The demolition, site check, excavation, landscaping,
    ''' foundation, framing, decks, windows, doors and roof amounts go to HardCost. The mechanicals,
    ''' insulation, trim, flooring, appliance and service amounts go to HardCostTwo.
    ''' </summary>
    Public Sub UpdateHardCost()

        ' The record is chosen by the customer and project text shown on the main form when this
        ' runs. If that selection changes between editing and saving, the amounts go to whichever
        ' project is selected at that moment.
        Dim CustName As String = MainForm.CboCustName.Text
        Dim CustProject As String = MainForm.CboCustProject.Text
        ' CDec parses the text with the current culture. It throws on an empty box or non-numeric
        ' text, and on a value beyond the Decimal range. Every amount box, totals included, must
        ' hold a number before this method is called.
        Dim DEle As Decimal = CDec(Me.TxtDEle.Text)
        Dim DRemoveEle As Decimal = CDec(Me.TxtDRemoveEle.Text)
        Dim DRemoveGas As Decimal = CDec(Me.TxtDRemoveGas.Text)
        Dim DRemovePlumbLines As Decimal = CDec(Me.TxtDPlumbLines.Text)
        Dim DRemveCabs As Decimal = CDec(Me.TxtDCabs.Text)
        Dim DRemoveFlooring As Decimal = CDec(Me.TxtDFlooring.Text)
        Dim DRemoveMisc As Decimal = CDec(Me.TxtDMiscLabor.Text)
        Dim DRemoveCeramic As Decimal = CDec(Me.TxtDCeramic.Text)
        Dim DRemoveSheetrock As Decimal = CDec(Me.TxtDSheetrock.Text)
        Dim DRemoveFraming As Decimal = CDec(Me.TxtDFraming.Text)
        Dim DRemoveFoundation As Decimal = CDec(Me.TxtDFoundation.Text)
        Dim DRemoveLand As Decimal = CDec(Me.TxtDLandscape.Text)
        Dim DRemoveAux As Decimal = CDec(Me.TxtDAuxilaryBuild.Text)
        Dim DRemoveDumpster As Decimal = CDec(Me.TxtDDumster.Text)
        ' Totals are read from their own boxes as typed. Nothing here adds up the items or checks
        ' that the total matches them.
        Dim TotalDemo As Decimal = CDec(Me.TxtTotalDemo.Text)

        ' The checkbox's Boolean is converted implicitly to Decimal, where True becomes -1 and
        ' False becomes 0. A checked box is therefore stored as -1, not 1.
        Dim CallDig As Decimal = Me.CBCallDig.Checked
        Dim DRoadOpen As Decimal = Me.CBDRoadOpen.Checked
        Dim DPhone As Decimal = Me.CBDPhone.Checked
        Dim DEleDsCon As Decimal = Me.CBDEledisconnect.Checked
        Dim DWater As Decimal = Me.CBDWater.Checked
        Dim DSept As Decimal = Me.CBDSeptic.Checked
        Dim DBuild As Decimal = Me.CBDBuilding.Checked
        Dim DPropLine As Decimal = Me.CBDPropLine.Checked
        Dim DWetland As Decimal = Me.CBDWetlands.Checked
        Dim ETree As Decimal = CDec(Me.TxtEtree.Text)
        Dim EExcav As Decimal = CDec(Me.TxtEExcavation.Text)
        Dim ESlab As Decimal = CDec(Me.TxtESlabFill.Text)
        Dim EBack As Decimal = CDec(Me.TxtEBackFill.Text)
        Dim EFDrain As Decimal = CDec(Me.TxtEFootingDrain.Text)
        Dim EWaterProof As Decimal = CDec(Me.TxtEWaterProof.Text)
        Dim ESonotubes As Decimal = CDec(Me.TxtESonotubes.Text)
        Dim ERemoveTank As Decimal = CDec(Me.TxtERemoveOilTank.Text)
        Dim EEleTrench As Decimal = CDec(Me.TxtEEleTrench.Text)
        Dim EWaterTrench As Decimal = CDec(Me.TxtEWaterTrench.Text)
        Dim EGasTrench As Decimal = CDec(Me.TxtEGasTrench.Text)
        Dim EExpandSep As Decimal = CDec(Me.TxtEExpandSeptic.Text)
        Dim EDrive As Decimal = CDec(Me.TxtEDriveReplace.Text)
        Dim EReplaceWater As Decimal = CDec(Me.TxtEReplaceWaterMain.Text)
        Dim EReplaceSep As Decimal = CDec(Me.TxtEReplaceSeptic.Text)

        Dim LandRepairs As Decimal = CDec(Me.TxtLandscapeRepairs.Text)
        Dim LPlantings As Decimal = CDec(Me.TxtLPlantings.Text)
        Dim LPavers As Decimal = CDec(Me.TxtLPavers.Text)
        Dim LWalls As Decimal = CDec(Me.TxtLWalls.Text)
        Dim LFeatures As Decimal = CDec(Me.TxtLFeatures.Text)
        ' This total is passed right after the landscaping items, and Clear blanks it together
        ' with them.
        Dim TLExcavation As Decimal = CDec(Me.TxtTotalExcavation.Text)

        Dim FExistFooting As Decimal = CDec(Me.TxtFexistFooting.Text)
        Dim FexistWalls As Decimal = CDec(Me.TxtFExistWalls.Text)
        Dim FexistSlab As Decimal = CDec(Me.TxtFexistSlab.Text)
        Dim FCapSlab As Decimal = CDec(Me.TxtFCapExistSlab.Text)
        Dim FWaterProof As Decimal = CDec(Me.TxtFWaterProof.Text)
        Dim FSump As Decimal = CDec(Me.TxtFSumpPump.Text)
        Dim FCutOpen As Decimal = CDec(Me.TxtFCutOpening.Text)
        Dim FExistStoop As Decimal = CDec(Me.TxtFExistStoopRepair.Text)

        Dim FnewFooting As Decimal = CDec(Me.TxtNewFooting.Text)
        Dim FnewWalls As Decimal = CDec(Me.TxtNewWalls.Text)
        Dim FnewSlab As Decimal = CDec(Me.TxtNewSlab.Text)
        Dim FnewStoop As Decimal = CDec(Me.TxtNewStoop.Text)
        Dim FnewSono As Decimal = CDec(Me.TxtNewSonotube.Text)
        Dim FnewTooth As Decimal = CDec(Me.TxtNewTooth.Text)

        Dim FramingLabor As Decimal = CDec(Me.TxtFramingLabor.Text)
        Dim FramingLumber As Decimal = CDec(Me.TxtFramingLumber.Text)
        Dim Trusses As Decimal = CDec(Me.TxtTrusses.Text)
        Dim Steel As Decimal = CDec(Me.TxtSteelBeam.Text)
        Dim Misc As Decimal = CDec(Me.TxtMiscLumber.Text)

        Dim DeckLabor As Decimal = CDec(Me.TxtDeckLabor.Text)
        Dim DeckLumber As Decimal = CDec(Me.TxtDeckLumber.Text)
        Dim ReplaceIntStair As Decimal = CDec(Me.TxtReplaceIntStairs.Text)
        Dim ReplaceWindows As Decimal = CDec(Me.TxtReplacementWindows.Text)
        Dim NewWindows As Decimal = CDec(Me.TxtNewWindows.Text)
        Dim ExtDoor As Decimal = CDec(Me.TxtExtDoors.Text)
        Dim GarageDoor As Decimal = CDec(Me.TxtGarageDoors.Text)

        Dim TotalFoundation As Decimal = CDec(Me.TxtTotalFoundation.Text)

        Dim RoofMat As Decimal = CDec(Me.TxtRoofMaterial.Text)
        Dim RoofLabor As Decimal = CDec(Me.TxtRoofLabor.Text)
        Dim RemoveOldRoof As Decimal = CDec(Me.TxtRemoveOldRoof.Text)
        Dim DeckRepairs As Decimal = CDec(Me.TxtRoofDeckRepairs.Text)
        Dim RemoveOldGutter As Decimal = CDec(Me.TxtRemoveOldGutter.Text)
        Dim NewGutter As Decimal = CDec(Me.TxtNewGutter.Text)
        Dim SidingMat As Decimal = CDec(Me.TxtSidingMaterial.Text)
        Dim SidingLabor As Decimal = CDec(Me.TxtSidingLabor.Text)
        Dim RemoveSiding As Decimal = CDec(Me.TxtRemoveOldSiding.Text)
        Dim ReplaceShutters As Decimal = CDec(Me.TxtReplaceExistShutters.Text)
        Dim UnderInsul As Decimal = CDec(Me.TxtUnderInsulation.Text)

        Dim TotalRoof As Decimal = CDec(Me.TxtTotalRoof.Text)

        ' Arguments are positional and must follow this method's parameter order, not the form's
        ' layout. TotalDemo comes after the nine site-check flags rather than after the dumpster
        ' amount. TotalFoundation closes the decks, windows and doors group.
        MainForm.HardCostTableAdapter.UpdateHardCost(CustName, CustProject, DEle, DRemoveEle, DRemoveGas, DRemovePlumbLines, DRemveCabs, DRemoveFlooring, DRemoveMisc, DRemoveCeramic, DRemoveSheetrock, DRemoveFraming, DRemoveFoundation, DRemoveLand, DRemoveAux, DRemoveDumpster, CallDig, DRoadOpen, DPhone, DEleDsCon, DWater, DSept, DBuild, DPropLine, DWetland,
                                                    TotalDemo, ETree, EExcav, ESlab, EBack, EFDrain, EWaterProof, ESonotubes, ERemoveTank, EEleTrench, EWaterTrench, EGasTrench, EExpandSep, EDrive, EReplaceWater, EReplaceSep, 'Finish Demo MainForm.
                                                    LandRepairs, LPlantings, LPavers, LWalls, LFeatures, TLExcavation, 'Excavation
                                                    FExistFooting, FexistWalls, FexistSlab, FCapSlab, FWaterProof, FSump, FCutOpen, FExistStoop, 'Exist Foundation
                                                    FnewFooting, FnewWalls, FnewSlab, FnewStoop, FnewSono, FnewTooth, 'New Foundation
                                                    FramingLabor, FramingLumber, Trusses, Steel, Misc, 'Framing
                                                    DeckLabor, DeckLumber, ReplaceIntStair, ReplaceWindows, NewWindows, ExtDoor, GarageDoor, TotalFoundation, 'Decks, Windows & Doors
                                                    RoofMat, RoofLabor, RemoveOldRoof, DeckRepairs, RemoveOldGutter, NewGutter, SidingMat, SidingLabor, RemoveSiding, ReplaceShutters, UnderInsul, TotalRoof) 'Roof 
        ' AcceptChanges only marks the in-memory HardCost rows as unchanged and sends nothing to
        ' the database. Any change pending in that table before this call is no longer seen as
        ' pending afterwards.
        MainForm.DataSet1.HardCost.AcceptChanges()

        'Plumbing
        Dim WaterMeter As Decimal = CDec(Me.TxtWaterMeter.Text)
        Dim Fixtures As Decimal = CDec(Me.TxtFixtures.Text)
        Dim WellPump As Decimal = CDec(Me.TxtWellPump.Text)
        Dim WellTank As Decimal = CDec(Me.TxtWellTank.Text)
        Dim ReplaceDPipes As Decimal = CDec(Me.TxtReplaceDamagedPipes.Text)
        Dim ReplaceDWastes As Decimal = CDec(Me.TxtReplaceDamagesWaste.Text)
        Dim ReplaceGas As Decimal = CDec(Me.TxtReplaceGas.Text)

        'Heat AC
        Dim FurnaceReplace As Decimal = CDec(Me.TxtFurnaceReplace.Text)
        Dim FurnaceRepair As Decimal = CDec(Me.TxtFurnaceRepair.Text)
        Dim BaseBoardReplace As Decimal = CDec(Me.TxtBaseBoardReplace.Text)
        Dim NHeatLines As Decimal = CDec(Me.TxtNewHeatLines.Text)
        Dim ChimneyLiner As Decimal = CDec(Me.TxtChimneyLiner.Text)
        Dim ChimneyReplace As Decimal = CDec(Me.TxtChimneyReplace.Text)
        Dim ACrough As Decimal = CDec(Me.TxtACrough.Text)
        Dim ACcomp As Decimal = CDec(Me.TxtACcomplete.Text)
        Dim ACChase As Decimal = CDec(Me.TxtACChase.Text)

        'Electrical
        Dim EleServReplace As Decimal = CDec(Me.TxtEleServiceReplace.Text)
        Dim ElePaneReplace As Decimal = CDec(Me.TxtElePanelReplace.Text)
        Dim ReplaceWiring As Decimal = CDec(Me.TxtRemoveReplaceWiring.Text)
        Dim EleFloorHeat As Decimal = CDec(Me.TxtEleFloorHeat.Text)
        ' Plumbing, heat and AC, and electrical amounts all share this one total.
        Dim TotalMechanicals As Decimal = CDec(Me.TxtTotalMechanicals.Text)

        'Insulation & Drywall
        Dim InsulationLabor As Decimal = CDec(Me.TxtInsulationLabor.Text)
        Dim InsulationFiberglass As Decimal = CDec(Me.TxtInsulationFiberglass.Text)
        Dim InsulationFoam As Decimal = CDec(Me.TxtInsulationFoam.Text)
        Dim FireCaulk As Decimal = CDec(Me.TxtFireCaulk.Text)
        Dim SrockMat As Decimal = CDec(Me.TxtSheetrockMat.Text)
        Dim SrockLab As Decimal = CDec(Me.TxtSheetrockLab.Text)
        Dim TapeSpackel As Decimal = CDec(Me.TxtTapeNspackel.Text)
        Dim TotalInsulation As Decimal = CDec(Me.TxtTotalInsulation.Text)

        'Trim Painting & Built-ins
        'Interior Trim
        Dim Moulding As Decimal = CDec(Me.TxtMouldings.Text)
        Dim IntDoors As Decimal = CDec(Me.TxtIntDoors.Text)
        Dim WindowX As Decimal = CDec(Me.TxtWindowExtensions.Text)
        Dim TrimLabor As Decimal = CDec(Me.TxtTrimLabor.Text)
        Dim Railings As Decimal = CDec(Me.TxtRailings.Text)

        'Painting
        Dim IPaintMat As Decimal = CDec(Me.TxtPaintMat.Text)
        Dim IPaintLab As Decimal = CDec(Me.TxtPaintLabor.Text)
        Dim Caulk As Decimal = CDec(Me.TxtCaulk.Text)
        Dim EPaintMat As Decimal = CDec(Me.TxtExtPaintMat.Text)
        Dim EPaintLab As Decimal = CDec(Me.TxtExtPaintLab.Text)

        'Cabinets & Tops
        Dim KitCab As Decimal = CDec(Me.TxtKitCab.Text)
        Dim KitTops As Decimal = CDec(Me.TxtKitTops.Text)
        Dim BathCab As Decimal = CDec(Me.TxtBathCab.Text)
        Dim BathTops As Decimal = CDec(Me.TxtBathTops.Text)
        Dim MedCab As Decimal = CDec(Me.TxtMedCab.Text)
        Dim CabLabor As Decimal = CDec(Me.TxtCabinetLabor.Text)
        Dim TotalTrim As Decimal = CDec(Me.TxtTotalTrim.Text)

        'Floor Finish
        Dim Carpet As Decimal = CDec(Me.TxtCarpeting.Text)
        Dim VinylFloor As Decimal = CDec(Me.TxtVinylFloor.Text)
        Dim OakFloor As Decimal = CDec(Me.TxtRefinishOakFloor.Text)
        Dim Oak2Floor As Decimal = CDec(Me.TxtInstallNewOak.Text)
        Dim CeramicMat As Decimal = CDec(Me.TxtCeramicMaterial.Text)
        Dim CeramicLab As Decimal = CDec(Me.TxtCeramicLab.Text)
        Dim TotalFloorFinish As Decimal = CDec(Me.TxtTotalFloorFinish.Text)

        'Appliances
        Dim RangeApp As Decimal = CDec(Me.TxtAppRange.Text)
        Dim HoodApp As Decimal = CDec(Me.TxtAppHood.Text)
        Dim DishWashApp As Decimal = CDec(Me.TxtAppDishWash.Text)
        Dim RefridgApp As Decimal = CDec(Me.TxtAppRefridg.Text)
        Dim WasherApp As Decimal = CDec(Me.TxtAppWasher.Text)
        Dim DrierApp As Decimal = CDec(Me.TxtAppDrier.Text)
        Dim Closets As Decimal = CDec(Me.TxtClosetSystem.Text)

        'Service Work
        Dim ServFinal As Decimal = CDec(Me.TxtServiceMechFinal.Text)
        Dim ServWar As Decimal = CDec(Me.TxtServiceMechWarranty.Text)
        Dim ServMaterial As Decimal = CDec(Me.TxtServiceWorkMaterial.Text)
        Dim FinalClean As Decimal = CDec(Me.TxtFinalClean.Text)
        Dim TotalService As Decimal = CDec(Me.TxtTotalService.Text)


        ' By the time this runs, the HardCost row has already been sent and its table accepted. A
        ' failed conversion anywhere from the plumbing boxes on therefore leaves HardCostTwo
        ' unchanged while HardCost holds the new amounts.
        MainForm.HardCostTwoTableAdapter.UpdateHardCostTwo(CustName, CustProject, WaterMeter, Fixtures, WellPump, WellTank, ReplaceDPipes, ReplaceDWastes, ReplaceGas, ACrough, ACcomp, ACChase, FurnaceReplace, BaseBoardReplace, NHeatLines, ChimneyLiner, ChimneyReplace, EleServReplace, ElePaneReplace, ReplaceWiring, EleFloorHeat, TotalMechanicals,
                                                        InsulationLabor, InsulationFiberglass, InsulationFoam, FireCaulk, SrockMat, SrockLab, TapeSpackel, TotalInsulation, 'Insulation & Drywall Main Form
                                                        Moulding, IntDoors, WindowX, TrimLabor, Railings, IPaintMat, IPaintLab, Caulk, EPaintMat, EPaintLab, KitCab, KitTops, BathCab, BathTops, MedCab, CabLabor, TotalTrim, 'Cabinets & Tops Main Form
                                                        Carpet, VinylFloor, OakFloor, Oak2Floor, CeramicMat, CeramicLab, TotalFloorFinish, 'Flooring Main Form
                                                        RangeApp, HoodApp, DishWashApp, RefridgApp, WasherApp, DrierApp, Closets, ServFinal, ServWar, ServMaterial, FinalClean, TotalService, FurnaceRepair) ' Final Main Form

        ' This marks the in-memory HardCostTwo rows as unchanged, just as was done for HardCost,
        ' and does not write anything.
        MainForm.DataSet1.HardCostTwo.AcceptChanges()

    End Sub

End Class
