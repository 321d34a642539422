Imports System.Data.SqlServerCe
Partial Public Class Frm3HardCost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks every amount box on this form and unchecks the site-check boxes. UpdateHardCost
    ''' saves a blank box as 0. The customer and project selection and the data tables are left as
    ''' they are.
    ''' </summary>
    Public Sub Clear()
        ' Each box is set to an empty string, not "0" or "$0.00", so a cleared form shows blanks
        ' where FillByProject would show currency text. FillByProject also calls Clear when either
        ' table has no row, so blank boxes can mean that no record was found for the typed
        ' customer and project.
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
        ' The demolition total is blanked with its items, so a cleared form shows no old total,
        ' and nothing here recalculates it. If Clear is followed by UpdateHardCost, the selected
        ' project's stored amounts are overwritten with zeros and its flags with 0.
        Me.TxtTotalDemo.Text = ""
        ' Unchecked boxes are stored as 0 when UpdateHardCost runs.
        Me.CBCallDig.Checked = False
        ' These nine boxes are the form's only non-text fields. They match the nine dTF flags that
        ' FillByProject loads, in the same order.
        Me.CBDRoadOpen.Checked = False
        Me.CBDPhone.Checked = False
        Me.CBDEledisconnect.Checked = False
        Me.CBDWater.Checked = False
        Me.CBDSeptic.Checked = False
        Me.CBDBuilding.Checked = False
        Me.CBDPropLine.Checked = False
        Me.CBDWetlands.Checked = False
        ' The excavation boxes begin here. They share TxtTotalExcavation with the landscaping
        ' boxes that follow.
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
        ' The landscaping boxes end with TxtTotalExcavation, which is their stored total and the
        ' excavation group's as well.
        Me.TxtLandscapeRepairs.Text = ""
        Me.TxtLPlantings.Text = ""
        Me.TxtLPavers.Text = ""
        Me.TxtLWalls.Text = ""
        Me.TxtLFeatures.Text = ""
        Me.TxtTotalExcavation.Text = ""
        ' The existing-foundation boxes begin here. They, and the new-foundation, framing, deck,
        ' window and door boxes after them, all share the one total TxtTotalFoundation.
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
        ' The roof and siding boxes share TxtTotalRoof, the last HardCost box.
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
        ' From here on the boxes are loaded from and saved to HardCostTwo, not HardCost.
        Me.TxtWaterMeter.Text = ""
        Me.TxtFixtures.Text = ""
        Me.TxtWellPump.Text = ""
        Me.TxtWellTank.Text = ""
        Me.TxtReplaceDamagedPipes.Text = ""
        Me.TxtReplaceDamagedWaste.Text = ""
        Me.TxtReplaceGas.Text = ""
        Me.TxtFurnaceReplace.Text = ""
        ' The furnace-repair box sits beside furnace replacement on the form, but UpdateHardCost
        ' passes its value last to UpdateHardCostTwo, after the service total.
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
        ' The insulation and sheetrock boxes share TxtTotalInsulation.
        Me.TxtInsulationLabor.Text = ""
        Me.TxtInsulationFiberglass.Text = ""
        Me.TxtInsulationFoam.Text = ""
        Me.TxtFireCaulk.Text = ""
        Me.TxtSheetrockMat.Text = ""
        Me.TxtSheetrockLab.Text = ""
        Me.TxtTapeNspackel.Text = ""
        Me.TxtTotalInsulation.Text = ""
        ' The trim, painting and cabinet boxes share the single total TxtTotalTrim.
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
        ' The flooring boxes share TxtTotalFloorFinish.
        Me.TxtCarpeting.Text = ""
        Me.TxtVinylFloor.Text = ""
        Me.TxtRefinishOakFloor.Text = ""
        Me.TxtInstallNewOak.Text = ""
        Me.TxtCeramicMaterial.Text = ""
        Me.TxtCeramicLab.Text = ""
        Me.TxtTotalFloorFinish.Text = ""
        ' The appliance, closet, service and cleanup boxes share TxtTotalService, the last box
        ' cleared.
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
        ' Both strings are passed unchanged as the first two arguments of both update calls, so
        ' the two halves of the form are written against the same customer and project pair. An
        ' empty combo box sends an empty string.
        Dim CustProject As String = MainForm.CboCustProject.Text
        ' Amount parses the text with the current culture; an empty box or non-numeric text counts
        ' as 0, as it does in CalculateHardCost.
        Dim DEle As Decimal = Amount(Me.TxtDEle)
        ' The local names follow the stored items, not the boxes. For example, DRemovePlumbLines
        ' reads TxtDPlumbLines. When tracing a value, search by the box name.
        Dim DRemoveEle As Decimal = Amount(Me.TxtDRemoveEle)
        Dim DRemoveGas As Decimal = Amount(Me.TxtDRemoveGas)
        Dim DRemovePlumbLines As Decimal = Amount(Me.TxtDPlumbLines)
        Dim DRemoveCabs As Decimal = Amount(Me.TxtDCabs)
        Dim DRemoveFlooring As Decimal = Amount(Me.TxtDFlooring)
        Dim DRemoveMisc As Decimal = Amount(Me.TxtDMiscLabor)
        Dim DRemoveCeramic As Decimal = Amount(Me.TxtDCeramic)
        Dim DRemoveSheetrock As Decimal = Amount(Me.TxtDSheetrock)
        Dim DRemoveFraming As Decimal = Amount(Me.TxtDFraming)
        Dim DRemoveFoundation As Decimal = Amount(Me.TxtDFoundation)
        Dim DRemoveLand As Decimal = Amount(Me.TxtDLandscape)
        Dim DRemoveAux As Decimal = Amount(Me.TxtDAuxilaryBuild)
        ' DRemoveDumpster is the last demolition amount. In the call it is followed by the nine
        ' flags and then TotalDemo.
        Dim DRemoveDumpster As Decimal = Amount(Me.TxtDDumster)
        ' Totals are read from their own boxes as typed. Nothing here adds up the items or checks
        ' that the total matches them.
        Dim TotalDemo As Decimal = Amount(Me.TxtTotalDemo)

        ' The checkbox's Boolean is converted implicitly to Decimal, where True becomes -1 and
        ' False becomes 0. A checked box is therefore stored as -1, not 1.
        Dim CallDig As Decimal = Me.CBCallDig.Checked
        ' The same conversion applies to every flag. For example, if only the road-opening box is
        ' checked, DRoadOpen is -1 and the other eight flags are 0.
        Dim DRoadOpen As Decimal = Me.CBDRoadOpen.Checked
        Dim DPhone As Decimal = Me.CBDPhone.Checked
        Dim DEleDsCon As Decimal = Me.CBDEledisconnect.Checked
        Dim DWater As Decimal = Me.CBDWater.Checked
        Dim DSept As Decimal = Me.CBDSeptic.Checked
        Dim DBuild As Decimal = Me.CBDBuilding.Checked
        Dim DPropLine As Decimal = Me.CBDPropLine.Checked
        Dim DWetland As Decimal = Me.CBDWetlands.Checked
        ' The excavation amounts are passed right after TotalDemo, in the order they are read
        ' here.
        Dim ETree As Decimal = Amount(Me.TxtEtree)
        Dim EExcav As Decimal = Amount(Me.TxtEExcavation)
        Dim ESlab As Decimal = Amount(Me.TxtESlabFill)
        Dim EBack As Decimal = Amount(Me.TxtEBackFill)
        Dim EFDrain As Decimal = Amount(Me.TxtEFootingDrain)
        Dim EWaterProof As Decimal = Amount(Me.TxtEWaterProof)
        Dim ESonotubes As Decimal = Amount(Me.TxtESonotubes)
        Dim ERemoveTank As Decimal = Amount(Me.TxtERemoveOilTank)
        Dim EEleTrench As Decimal = Amount(Me.TxtEEleTrench)
        Dim EWaterTrench As Decimal = Amount(Me.TxtEWaterTrench)
        Dim EGasTrench As Decimal = Amount(Me.TxtEGasTrench)
        Dim EExpandSep As Decimal = Amount(Me.TxtEExpandSeptic)
        Dim EDrive As Decimal = Amount(Me.TxtEDriveReplace)
        Dim EReplaceWater As Decimal = Amount(Me.TxtEReplaceWaterMain)
        Dim EReplaceSep As Decimal = Amount(Me.TxtEReplaceSeptic)

        ' The landscaping amounts follow EReplaceSep directly in the argument list.
        Dim LandRepairs As Decimal = Amount(Me.TxtLandscapeRepairs)
        Dim LPlantings As Decimal = Amount(Me.TxtLPlantings)
        Dim LPavers As Decimal = Amount(Me.TxtLPavers)
        Dim LWalls As Decimal = Amount(Me.TxtLWalls)
        Dim LFeatures As Decimal = Amount(Me.TxtLFeatures)
        ' This total is passed right after the landscaping items, and Clear blanks it together
        ' with them.
        Dim TLExcavation As Decimal = Amount(Me.TxtTotalExcavation)

        ' There are eight existing-foundation amounts, passed in the same order they are read.
        Dim FExistFooting As Decimal = Amount(Me.TxtFexistFooting)
        Dim FexistWalls As Decimal = Amount(Me.TxtFExistWalls)
        Dim FexistSlab As Decimal = Amount(Me.TxtFexistSlab)
        Dim FCapSlab As Decimal = Amount(Me.TxtFCapExistSlab)
        Dim FWaterProof As Decimal = Amount(Me.TxtFWaterProof)
        Dim FSump As Decimal = Amount(Me.TxtFSumpPump)
        Dim FCutOpen As Decimal = Amount(Me.TxtFCutOpening)
        Dim FExistStoop As Decimal = Amount(Me.TxtFExistStoopRepair)

        ' The new-foundation amounts have no total of their own. TotalFoundation, at the end of
        ' the doors group, is their only total.
        Dim FnewFooting As Decimal = Amount(Me.TxtNewFooting)
        Dim FnewWalls As Decimal = Amount(Me.TxtNewWalls)
        Dim FnewSlab As Decimal = Amount(Me.TxtNewSlab)
        Dim FnewStoop As Decimal = Amount(Me.TxtNewStoop)
        Dim FnewSono As Decimal = Amount(Me.TxtNewSonotube)
        Dim FnewTooth As Decimal = Amount(Me.TxtNewTooth)

        ' The framing amounts also have no separate total. Misc reads the miscellaneous-lumber
        ' box.
        Dim FramingLabor As Decimal = Amount(Me.TxtFramingLabor)
        Dim FramingLumber As Decimal = Amount(Me.TxtFramingLumber)
        Dim Trusses As Decimal = Amount(Me.TxtTrusses)
        Dim Steel As Decimal = Amount(Me.TxtSteelBeam)
        Dim Misc As Decimal = Amount(Me.TxtMiscLumber)

        ' DeckLabor and DeckLumber hold deck framing costs and are unrelated to DeckRepairs in the
        ' roof group.
        Dim DeckLabor As Decimal = Amount(Me.TxtDeckLabor)
        Dim DeckLumber As Decimal = Amount(Me.TxtDeckLumber)
        Dim ReplaceIntStair As Decimal = Amount(Me.TxtReplaceIntStairs)
        ' The window and door amounts are the last items before TotalFoundation.
        Dim ReplaceWindows As Decimal = Amount(Me.TxtReplacementWindows)
        Dim NewWindows As Decimal = Amount(Me.TxtNewWindows)
        Dim ExtDoor As Decimal = Amount(Me.TxtExtDoors)
        Dim GarageDoor As Decimal = Amount(Me.TxtGarageDoors)

        ' A stale figure in this box is saved as is. For example, if the items add up to 5,000 and
        ' the box says 4,000, 4,000 is stored.
        Dim TotalFoundation As Decimal = Amount(Me.TxtTotalFoundation)

        ' The roof and siding amounts form the last group of the HardCost call.
        Dim RoofMat As Decimal = Amount(Me.TxtRoofMaterial)
        Dim RoofLabor As Decimal = Amount(Me.TxtRoofLabor)
        Dim RemoveOldRoof As Decimal = Amount(Me.TxtRemoveOldRoof)
        ' DeckRepairs reads the roof-deck repairs box, not the deck boxes above.
        Dim DeckRepairs As Decimal = Amount(Me.TxtRoofDeckRepairs)
        Dim RemoveOldGutter As Decimal = Amount(Me.TxtRemoveOldGutter)
        Dim NewGutter As Decimal = Amount(Me.TxtNewGutter)
        Dim SidingMat As Decimal = Amount(Me.TxtSidingMaterial)
        Dim SidingLabor As Decimal = Amount(Me.TxtSidingLabor)
        Dim RemoveSiding As Decimal = Amount(Me.TxtRemoveOldSiding)
        ' ReplaceShutters reads TxtReplaceExistShutters, which FillByProject fills from the
        ' sideRepairsToWalls column.
        Dim ReplaceShutters As Decimal = Amount(Me.TxtReplaceExistShutters)
        Dim UnderInsul As Decimal = Amount(Me.TxtUnderInsulation)

        ' TotalRoof is the final argument of the HardCost call.
        Dim TotalRoof As Decimal = Amount(Me.TxtTotalRoof)

        ' Arguments are positional and must follow this method's parameter order, not the form's
        ' layout. TotalDemo comes after the nine site-check flags rather than after the dumpster
        ' amount. TotalFoundation closes the decks, windows and doors group.
        MainForm.HardCostTableAdapter.UpdateHardCost(CustName, CustProject, DEle, DRemoveEle, DRemoveGas, DRemovePlumbLines, DRemoveCabs, DRemoveFlooring, DRemoveMisc, DRemoveCeramic, DRemoveSheetrock, DRemoveFraming, DRemoveFoundation, DRemoveLand, DRemoveAux, DRemoveDumpster, CallDig, DRoadOpen, DPhone, DEleDsCon, DWater, DSept, DBuild, DPropLine, DWetland,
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
        Dim WaterMeter As Decimal = Amount(Me.TxtWaterMeter)
        ' This half is read only after the HardCost call has returned. If that call throws,
        ' nothing below runs and HardCostTwo keeps its old values. If the second call throws, the
        ' first half stays saved, because no transaction here joins the two calls.
        Dim Fixtures As Decimal = Amount(Me.TxtFixtures)
        Dim WellPump As Decimal = Amount(Me.TxtWellPump)
        Dim WellTank As Decimal = Amount(Me.TxtWellTank)
        Dim ReplaceDPipes As Decimal = Amount(Me.TxtReplaceDamagedPipes)
        Dim ReplaceDWastes As Decimal = Amount(Me.TxtReplaceDamagedWaste)
        Dim ReplaceGas As Decimal = Amount(Me.TxtReplaceGas)

        'Heat AC
        Dim FurnaceReplace As Decimal = Amount(Me.TxtFurnaceReplace)
        ' FurnaceRepair is read with the heating amounts, but it is passed as the very last
        ' argument of UpdateHardCostTwo, after TotalService.
        Dim FurnaceRepair As Decimal = Amount(Me.TxtFurnaceRepair)
        Dim BaseBoardReplace As Decimal = Amount(Me.TxtBaseBoardReplace)
        Dim NHeatLines As Decimal = Amount(Me.TxtNewHeatLines)
        Dim ChimneyLiner As Decimal = Amount(Me.TxtChimneyLiner)
        Dim ChimneyReplace As Decimal = Amount(Me.TxtChimneyReplace)
        ' In the call, the three AC amounts come before FurnaceReplace, which is the reverse of
        ' the reading order here. Match parameters by their position in the call, not by these
        ' declarations.
        Dim ACrough As Decimal = Amount(Me.TxtACrough)
        Dim ACcomp As Decimal = Amount(Me.TxtACcomplete)
        Dim ACChase As Decimal = Amount(Me.TxtACChase)

        'Electrical
        Dim EleServReplace As Decimal = Amount(Me.TxtEleServiceReplace)
        ' The electrical amounts close the mechanical items. TotalMechanicals follows EleFloorHeat
        ' directly in the call.
        Dim ElePaneReplace As Decimal = Amount(Me.TxtElePanelReplace)
        Dim ReplaceWiring As Decimal = Amount(Me.TxtRemoveReplaceWiring)
        Dim EleFloorHeat As Decimal = Amount(Me.TxtEleFloorHeat)
        ' Plumbing, heat and AC, and electrical amounts all share this one total.
        Dim TotalMechanicals As Decimal = Amount(Me.TxtTotalMechanicals)

        'Insulation & Drywall
        Dim InsulationLabor As Decimal = Amount(Me.TxtInsulationLabor)
        ' The insulation and drywall amounts keep the same order in the call, with TotalInsulation
        ' last.
        Dim InsulationFiberglass As Decimal = Amount(Me.TxtInsulationFiberglass)
        Dim InsulationFoam As Decimal = Amount(Me.TxtInsulationFoam)
        Dim FireCaulk As Decimal = Amount(Me.TxtFireCaulk)
        Dim SrockMat As Decimal = Amount(Me.TxtSheetrockMat)
        Dim SrockLab As Decimal = Amount(Me.TxtSheetrockLab)
        Dim TapeSpackel As Decimal = Amount(Me.TxtTapeNspackel)
        Dim TotalInsulation As Decimal = Amount(Me.TxtTotalInsulation)

        'Trim Painting & Built-ins
        'Interior Trim
        Dim Moulding As Decimal = Amount(Me.TxtMouldings)
        ' The trim, painting and cabinet amounts all come before the single TotalTrim.
        Dim IntDoors As Decimal = Amount(Me.TxtIntDoors)
        Dim WindowX As Decimal = Amount(Me.TxtWindowExtensions)
        Dim TrimLabor As Decimal = Amount(Me.TxtTrimLabor)
        Dim Railings As Decimal = Amount(Me.TxtRailings)

        'Painting
        Dim IPaintMat As Decimal = Amount(Me.TxtPaintMat)
        ' Interior and exterior painting are both read here, and neither has a total of its own.
        Dim IPaintLab As Decimal = Amount(Me.TxtPaintLabor)
        Dim Caulk As Decimal = Amount(Me.TxtCaulk)
        Dim EPaintMat As Decimal = Amount(Me.TxtExtPaintMat)
        Dim EPaintLab As Decimal = Amount(Me.TxtExtPaintLab)

        'Cabinets & Tops
        Dim KitCab As Decimal = Amount(Me.TxtKitCab)
        ' The cabinet and top amounts end the run that TotalTrim closes.
        Dim KitTops As Decimal = Amount(Me.TxtKitTops)
        Dim BathCab As Decimal = Amount(Me.TxtBathCab)
        Dim BathTops As Decimal = Amount(Me.TxtBathTops)
        Dim MedCab As Decimal = Amount(Me.TxtMedCab)
        Dim CabLabor As Decimal = Amount(Me.TxtCabinetLabor)
        Dim TotalTrim As Decimal = Amount(Me.TxtTotalTrim)

        'Floor Finish
        Dim Carpet As Decimal = Amount(Me.TxtCarpeting)
        ' OakFloor reads the refinish box and Oak2Floor reads the new-oak box. FillByProject loads
        ' them from OakRefinish and OakInstalansFinishNew.
        Dim VinylFloor As Decimal = Amount(Me.TxtVinylFloor)
        Dim OakFloor As Decimal = Amount(Me.TxtRefinishOakFloor)
        Dim Oak2Floor As Decimal = Amount(Me.TxtInstallNewOak)
        Dim CeramicMat As Decimal = Amount(Me.TxtCeramicMaterial)
        Dim CeramicLab As Decimal = Amount(Me.TxtCeramicLab)
        ' TotalFloorFinish closes the flooring run in the call.
        Dim TotalFloorFinish As Decimal = Amount(Me.TxtTotalFloorFinish)

        'Appliances
        Dim RangeApp As Decimal = Amount(Me.TxtAppRange)
        ' The appliance amounts, Closets and the service amounts are passed as one run, closed by
        ' TotalService.
        Dim HoodApp As Decimal = Amount(Me.TxtAppHood)
        Dim DishWashApp As Decimal = Amount(Me.TxtAppDishWash)
        Dim RefridgApp As Decimal = Amount(Me.TxtAppRefridg)
        Dim WasherApp As Decimal = Amount(Me.TxtAppWasher)
        Dim DrierApp As Decimal = Amount(Me.TxtAppDrier)
        Dim Closets As Decimal = Amount(Me.TxtClosetSystem)

        'Service Work
        Dim ServFinal As Decimal = Amount(Me.TxtServiceMechFinal)
        ' The service and cleanup amounts are the last items before TotalService.
        Dim ServWar As Decimal = Amount(Me.TxtServiceMechWarranty)
        Dim ServMaterial As Decimal = Amount(Me.TxtServiceWorkMaterial)
        Dim FinalClean As Decimal = Amount(Me.TxtFinalClean)
        ' TotalService is not the last argument of the call, because FurnaceRepair follows it.
        Dim TotalService As Decimal = Amount(Me.TxtTotalService)


        ' By the time this runs, the HardCost row has already been sent and its table accepted.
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
